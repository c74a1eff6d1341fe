' Part of the service stand-ins in stubs/: the logic the three address service stubs share
' (Address.asmx, Address2.asmx, Address3.asmx). Every answer is computed from the input and the
' data files data/plz.txt, data/strassen.txt, data/postfach.txt and data/alteorte.txt; README.md
' lists the result codes.
Public Class TAlterOrt
    Public Found As Boolean
    Public AlterName As String
    Public NeuerName As String
End Class

Public Class TAddressResult
    Public Result As Integer
    Public ResultText As String = ""
    Public Rewritten As String = ""
    Public Str46 As String = ""
    Public Str22 As String = ""
    Public Ortsteil As String = ""
    Public PlzOut As String = ""
    Public Orte As String() = {}
    Public AlteOrte As TAlterOrt() = {}
End Class

Public Module AddressCheck
    Private ReadOnly Texts As New Dictionary(Of Integer, String) From {
        {AccessDenied, "Zugriff verweigert"}, {1, "OK"}, {2, "Postleitzahl unbekannt"}, {3, "Ort gehört nicht zur Postleitzahl"},
        {4, "Alter Ortsname"}, {5, "Straße unbekannt"}, {6, "Hausnummer unbekannt"},
        {7, "Straße und Hausnummer gehören zu einer anderen Postleitzahl"}, {8, "Postfach gehört nicht zur Postleitzahl"},
        {101, "Zustell-Postleitzahl"}, {102, "Postfach-Postleitzahl"}, {103, "Großkunden-Postleitzahl"}}

    Private Function Done(res As TAddressResult, code As Integer) As TAddressResult
        res.Result = Answer(code, Texts, res.ResultText)
        Return res
    End Function

    Private Function Same(a As String, b As String) As Boolean
        Return String.Equals(If(a, "").Trim(), If(b, "").Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>"Demo-Straße", "Demo-Strasse", "Demo-Str." and "demo-str" name the same street.</summary>
    Private Function StreetKey(street As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(If(street, "").Trim().ToLowerInvariant(), "(straße|strasse|str\.)$", "str")
    End Function

    ''' <summary>The house number's leading digits, 0 if there are none.</summary>
    Private Function Number(text As String) As Integer
        Dim n As Integer
        Integer.TryParse(New String(If(text, "").Trim().TakeWhile(AddressOf Char.IsDigit).ToArray()), n)
        Return n
    End Function

    Private Function Places(plz As String) As String()()
        Return Rows("plz.txt").Where(Function(r) r(0) = plz).ToArray()
    End Function

    Public Function GetPlzType(UN As String, PW As String, Plz As String) As TAddressResult
        Dim res As New TAddressResult
        If Not Allowed(UN, PW) Then Return Done(res, AccessDenied)
        Dim p As String()() = Places(Plz)
        If p.Length = 0 Then Return Done(res, 2)
        Return Done(res, CInt(p(0)(1)))
    End Function

    ''' <summary>The post code's towns, each followed by its districts as "town OT district".</summary>
    Public Function GetOrteOrtsteile(UN As String, PW As String, Plz As String) As TAddressResult
        Dim res As TAddressResult = GetPlzType(UN, PW, Plz)
        If res.Result < 100 Then Return res
        res.Orte = Places(Plz).SelectMany(Function(r) {r(2)}.Concat(r(3).Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(t) r(2) & " OT " & t))).ToArray()
        Return Done(res, 1)
    End Function

    ''' <summary>
    ''' Checks that the town, or an old name of it, belongs to the post code. town is the town as
    ''' the data spells it, Nothing when the check failed.
    ''' </summary>
    Private Function Check(UN As String, PW As String, Plz As String, Ort As String, Rewrite As Integer, ByRef town As String) As TAddressResult
        Dim res As New TAddressResult
        If Not Allowed(UN, PW) Then Return Done(res, AccessDenied)
        Dim p As String()() = Places(Plz)
        If p.Length = 0 Then Return Done(res, 2)
        Dim orte As String() = p.Select(Function(r) r(2)).ToArray()
        res.Orte = orte
        res.AlteOrte = Rows("alteorte.txt").Where(Function(r) orte.Contains(r(1))).
            Select(Function(r) New TAlterOrt With {.Found = Same(r(0), Ort), .AlterName = r(0), .NeuerName = r(1)}).ToArray()
        Dim code As Integer = 1
        town = orte.FirstOrDefault(Function(o) Same(o, Ort))
        If town Is Nothing Then
            Dim old As TAlterOrt = res.AlteOrte.FirstOrDefault(Function(a) a.Found)
            If old Is Nothing Then Return Done(res, 3)
            town = old.NeuerName
            code = 4
        End If
        If Rewrite <> 0 Then res.Rewritten = town
        Return Done(res, code)
    End Function

    Public Function CheckPlzOrt(UN As String, PW As String, Plz As String, Ort As String, Rewrite As Integer) As TAddressResult
        Return Check(UN, PW, Plz, Ort, Rewrite, Nothing)
    End Function

    ''' <summary>
    ''' Also looks the street and house number up in the town: Str46 and Str22 hold them in at most
    ''' 46 and 22 characters (the short one with "Str." for "Straße"), PlzOut their post code.
    ''' </summary>
    Public Function CheckPlzOrtStr(UN As String, PW As String, Plz As String, Ort As String, Str As String, Hnr As String, Rewrite As Integer) As TAddressResult
        Dim town As String = Nothing
        Dim res As TAddressResult = Check(UN, PW, Plz, Ort, Rewrite, town)
        If town Is Nothing Then Return res
        Dim streets As String()() = Rows("strassen.txt").Where(Function(r) r(1) = town AndAlso StreetKey(r(2)) = StreetKey(Str)).ToArray()
        If streets.Length = 0 Then Return Done(res, 5)
        Dim n As Integer = Number(Hnr)
        Dim row As String() = streets.FirstOrDefault(Function(r) n >= CInt(r(3)) AndAlso n <= CInt(r(4)))
        If row Is Nothing Then Return Done(res, 6)
        Dim line As String = row(2) & " " & Hnr.Trim()
        res.Str46 = Left(line, 46)
        res.Str22 = Left(System.Text.RegularExpressions.Regex.Replace(line, "([Ss])traße(?=\s)", "$1tr."), 22)
        res.Ortsteil = row(5)
        res.PlzOut = row(0)
        If row(0) <> Plz Then Return Done(res, 7)
        Return res
    End Function

    ''' <summary>Also checks that the post-office-box number lies in a box range of the post code.</summary>
    Public Function CheckPlzOrtPof(UN As String, PW As String, Plz As String, Ort As String, Pof As String, Rewrite As Integer) As TAddressResult
        Dim town As String = Nothing
        Dim res As TAddressResult = Check(UN, PW, Plz, Ort, Rewrite, town)
        If town Is Nothing Then Return res
        Dim n As Integer = Number(Pof)
        If Not Rows("postfach.txt").Any(Function(r) r(0) = Plz AndAlso n >= CInt(r(1)) AndAlso n <= CInt(r(2))) Then Return Done(res, 8)
        Return res
    End Function
End Module
