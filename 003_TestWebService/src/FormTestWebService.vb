' Exercises four web-service clients from a Windows form: one that checks bank data (account,
' IBAN, BIC, a card number and a bank search) and three that check addresses. Each handler reads
' its inputs from text boxes and calls one service method. It then writes the returned values as
' labelled lines into TextBoxRes. The four clients are created once in the Load handler and shared
' by every button handler, so Load has to run before any click. Every call passes TextBoxUN and
' TextBoxPW as its first two arguments. Which method is called depends on which input boxes are
' left empty, and the handlers shown only ever append to TextBoxRes, so output builds up across
' clicks.
Imports TestWebService.WebKtoPruefS
Imports TestWebService.WebAddressS
Imports TestWebService.WebAddress2S
Imports TestWebService.WebAddress3S


Public Class FormTestWebService
    ''' <summary>
    ''' These clients stay Nothing until the Load handler assigns them, and every click handler
    ''' dereferences one of them without checking.
    ''' </summary>
    Private KtoClient As KtoPruefClient
    Private AdrClient As AddressClient
    Private Adr2Client As Address2Client
    Private Adr3Client As Address3Client

    ''' <summary>
    ''' Each client is built once with its parameterless constructor and reused for all later calls,
    ''' rather than being created again on each click.
    ''' </summary>
    Private Sub FormTestWebService_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KtoClient = New KtoPruefClient()
        AdrClient = New AddressClient()
        Adr2Client = New Address2Client()
        Adr3Client = New Address3Client()
    End Sub

    Private Sub ButtonTestBlzKto_Click(sender As Object, e As EventArgs) Handles ButtonTestBlzKto.Click
        Dim res As Integer
        ' These strings are handed to the call and read afterwards, so what gets printed is
        ' whatever the service wrote into them, or the empty start value if it wrote nothing.
        Dim resTxt As String = ""
        Dim BankName As String = ""
        Dim BankInfo As String = ""
        Dim Iban As String = ""
        Dim Bic As String = ""

        ' The three literal arguments ("", 0, "") are passed unchanged on every call. The Integer
        ' return and resTxt are printed together, for example "Ergebnis: 0 (text)".
        res = KtoClient.TestBlzKto(TextBoxUN.Text, TextBoxPW.Text,
                                   TextBoxBlz.Text, TextBoxKto.Text, "", 0, "",
                                   resTxt, BankName, BankInfo, Iban, Bic)

        TextBoxRes.AppendText("Ergebnis: " & res.ToString & " (" & resTxt & ")" & vbNewLine)
        TextBoxRes.AppendText("Bankname: " & BankName & vbNewLine)
        TextBoxRes.AppendText("IBAN: " & Iban & vbNewLine)
        TextBoxRes.AppendText("BIC: " & Bic & vbNewLine)
    End Sub

    Private Sub ButtonTestIbanBic_Click(sender As Object, e As EventArgs) Handles ButtonTestIbanBic.Click
        Dim res As Integer
        Dim resTxt As String = ""
        Dim Bankname As String = ""
        Dim BankInfo As String = ""
        Dim Bic As String = ""
        Dim Iban As String = ""
        Dim BicName As String = ""
        ' Integers start at 0, so if the service does not set them the output reads "SCT=0, SDD=0,
        ' B2B=0".
        Dim Sct, Sdd, B2b As Integer
        ' The choice of call depends on which boxes are empty. An empty BIC box means TestIban. A
        ' BIC with no IBAN means TestBic. Both filled means TestIbanBic. For example, IBAN filled
        ' and BIC empty takes the first branch, and the IBAN box is then never compared.
        If TextBoxBic.Text = "" Then
            res = KtoClient.TestIban(TextBoxUN.Text, TextBoxPW.Text, TextBoxIban.Text,
                                     0, "", resTxt, Bankname, BankInfo, Iban, Bic)
            TextBoxRes.AppendText("Ergebnis: " & res.ToString & " (" & resTxt & ")" & vbNewLine)
            TextBoxRes.AppendText("Bankname: " & Bankname & vbNewLine)
            TextBoxRes.AppendText("IBAN: " & Iban & vbNewLine)
            TextBoxRes.AppendText("BIC: " & Bic & vbNewLine)
        Else
            If TextBoxIban.Text = "" Then
                ' TestBic returns the BIC name directly and has no numeric result, so this branch
                ' prints no "Ergebnis" line.
                BicName = KtoClient.TestBic(TextBoxUN.Text, TextBoxPW.Text, TextBoxBic.Text,
                                            Sct, Sdd, B2b)
                TextBoxRes.AppendText("BicName: " & BicName & vbNewLine)
                TextBoxRes.AppendText("SCT=" & Sct.ToString & ", SDD=" & Sdd.ToString &
                                      ", B2B=" & B2b.ToString & vbNewLine)
            Else
                ' This is the only call that fills both the bank name and the BIC name, and it
                ' prints the union of the two other branches' output.
                res = KtoClient.TestIbanBic(TextBoxUN.Text, TextBoxPW.Text, TextBoxIban.Text, TextBoxBic.Text,
                                            0, "", resTxt, Bankname, BicName, BankInfo, Iban, Bic, Sct, Sdd, B2b)
                TextBoxRes.AppendText("Ergebnis: " & res.ToString & " (" & resTxt & ")" & vbNewLine)
                TextBoxRes.AppendText("Bankname: " & Bankname & vbNewLine)
                TextBoxRes.AppendText("IBAN: " & Iban & vbNewLine)
                TextBoxRes.AppendText("BIC: " & Bic & vbNewLine)
                TextBoxRes.AppendText("BicName: " & BicName & vbNewLine)
                TextBoxRes.AppendText("SCT=" & Sct.ToString & ", SDD=" & Sdd.ToString &
                                      ", B2B=" & B2b.ToString & vbNewLine)
            End If
        End If
    End Sub

    Private Sub ButtonCc_Click(sender As Object, e As EventArgs) Handles ButtonCc.Click
        Dim res As Integer
        Dim resTxt As String = ""

        ' The card check follows the same pattern: a numeric result plus explanatory text, printed
        ' on one line.
        res = KtoClient.TestCc(TextBoxUN.Text, TextBoxPW.Text, TextBoxCc.Text, resTxt)
        TextBoxRes.AppendText("Ergebnis: " & res.ToString & " (" & resTxt & ")" & vbNewLine)
    End Sub

    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        Dim SearchRes() As String
        Dim ResCount As Integer
        Dim SearchFragments As Integer

        ' The check box is turned into the Integer flag the service expects: checked gives 1,
        ' unchecked gives 0.
        If CheckBoxSearch.Checked Then
            SearchFragments = 1
        Else
            SearchFragments = 0
        End If

        ' The country argument is fixed to "DE", so only the search text and the fragment flag
        ' vary between clicks.
        SearchRes = KtoClient.Search(TextBoxUN.Text, TextBoxPW.Text, TextBoxSearch.Text,
                                     "DE", SearchFragments)
        ' With zero hits this prints "Anzahl: 0", and the loop "0 To -1" runs no iterations.
        ResCount = SearchRes.Count
        TextBoxRes.AppendText("Anzahl: " & ResCount.ToString & vbNewLine)
        For i As Integer = 0 To ResCount - 1
            TextBoxRes.AppendText(SearchRes(i) & vbNewLine)
        Next
    End Sub

    Private Sub ButtonAddress_Click(sender As Object, e As EventArgs) Handles ButtonAddress.Click
        ' New String(-1) {} creates a zero-length array rather than Nothing. In branches where the
        ' service never fills it, the Count calls below therefore give 0 and the loops are
        ' skipped.
        Dim OrteOrtsteile() As String = New String(-1) {}
        Dim AlteOrte() As WebAddressS.TAlterOrt = New WebAddressS.TAlterOrt(-1) {}
        Dim Str46 As String = "", Str22 As String = "", Ortsteil As String = "", PlzOut As String = ""
        Dim Res As Integer
        Dim ResTxt As String = "", Rewritten As String = ""

        ' With no place name, only the postal code's type is queried. A place name sends the input
        ' to one of the two check methods below.
        If TextBoxOrt.Text = "" Then
            Res = AdrClient.GetPlzType(TextBoxUN.Text, TextBoxPW.Text,
                                       TextBoxPlz.Text, ResTxt)
            TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
            ' Only a result above 100 triggers the follow-up lookup: 101 lists the places, while
            ' 100 stops after the type line. Res is then overwritten by that second call's result.
            If Res > 100 Then
                Res = AdrClient.GetOrteOrtsteile(TextBoxUN.Text, TextBoxPW.Text,
                                                 TextBoxPlz.Text, 2, ResTxt, OrteOrtsteile)
                TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
                Dim ResCount As Integer = OrteOrtsteile.Count
                TextBoxRes.AppendText("Anzahl Orte: " & ResCount.ToString & vbNewLine)
                For i As Integer = 0 To ResCount - 1
                    TextBoxRes.AppendText(OrteOrtsteile(i) & vbNewLine)
                Next
            End If
        Else
            ' CheckPlzOrt has no street outputs, so in this branch Str46, Str22, Ortsteil and
            ' PlzOut keep "" and are still printed as empty lines.
            If TextBoxStr.Text = "" Then
                Res = AdrClient.CheckPlzOrt(TextBoxUN.Text, TextBoxPW.Text,
                                            TextBoxPlz.Text, TextBoxOrt.Text,
                                            2, ResTxt, Rewritten, OrteOrtsteile, AlteOrte)
            Else
                ' The house-number box is passed as it is, even when empty; only the street box
                ' decides whether the street-level check is used.
                Res = AdrClient.CheckPlzOrtStr(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text, TextBoxOrt.Text,
                                               TextBoxStr.Text, TextBoxHnr.Text, 2, ResTxt, Rewritten,
                                               Str46, Str22, Ortsteil, PlzOut, OrteOrtsteile, AlteOrte)
            End If
            TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
            TextBoxRes.AppendText("Rewritten: " & Rewritten & vbNewLine)
            TextBoxRes.AppendText("Str46: " & Str46 & vbNewLine)
            TextBoxRes.AppendText("Str22: " & Str22 & vbNewLine)
            TextBoxRes.AppendText("Ortsteil: " & Ortsteil & vbNewLine)
            TextBoxRes.AppendText("PlzOut: " & PlzOut & vbNewLine)
            Dim ResCount As Integer = OrteOrtsteile.Count
            TextBoxRes.AppendText("Anzahl Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                TextBoxRes.AppendText(OrteOrtsteile(i) & vbNewLine)
            Next
            ' ResCount is reused for the second list. Each TAlterOrt entry carries the old name,
            ' the new name and a Found value that is printed through ToString.
            ResCount = AlteOrte.Count
            TextBoxRes.AppendText("Anzahl alte Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                TextBoxRes.AppendText(AlteOrte(i).AlterName & " heißt jetzt " & AlteOrte(i).NeuerName &
                                      " (gefunden: " & AlteOrte(i).Found.ToString & ")" & vbNewLine)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The second address service returns a TAddressResult object instead of output arguments, but
    ''' its GetOrteOrtsteile still uses output arguments and an Integer return, kept separately in
    ''' Rc.
    ''' </summary>
    Private Sub ButtonAddress2_Click(sender As Object, e As EventArgs) Handles ButtonAddress2.Click
        Dim res As TAddressResult
        Dim OrteOrtsteile() As String = New String(-1) {}
        Dim Rc As Integer
        Dim ResTxt As String = ""

        If TextBoxOrt.Text = "" Then
            res = Adr2Client.GetPlzType(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text)
            TextBoxRes.AppendText("Ergebnis: " & res.Result.ToString & " (" & res.ResultText & ")" & vbNewLine)
            ' The threshold is the same as in the first address handler, applied to res.Result: a
            ' value above 100 triggers the place-list lookup.
            If res.Result > 100 Then
                Rc = Adr2Client.GetOrteOrtsteile(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text, 2, ResTxt, OrteOrtsteile)
                TextBoxRes.AppendText("Ergebnis: " & Rc.ToString & " (" & ResTxt & ")" & vbNewLine)
                Dim ResCount As Integer = OrteOrtsteile.Count
                TextBoxRes.AppendText("Anzahl Orte/Ortsteile: " & ResCount.ToString & vbNewLine)
                For i As Integer = 0 To ResCount - 1
                    TextBoxRes.AppendText(OrteOrtsteile(i) & vbNewLine)
                Next
            End If
        Else
            If TextBoxStr.Text = "" Then
                ' Both check methods fill the same result object, so the printing below is shared.
                ' A CheckPlzOrt result simply shows whatever the street-related fields hold.
                res = Adr2Client.CheckPlzOrt(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text, TextBoxOrt.Text, 2)
            Else
                res = Adr2Client.CheckPlzOrtStr(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text, TextBoxOrt.Text,
                                                TextBoxStr.Text, TextBoxHnr.Text, 2)
            End If
            TextBoxRes.AppendText("Ergebnis: " & res.Result.ToString & " (" & res.ResultText & ")" & vbNewLine)
            TextBoxRes.AppendText("Rewritten: " & res.Rewritten & vbNewLine)
            TextBoxRes.AppendText("Str46: " & res.Str46 & vbNewLine)
            TextBoxRes.AppendText("Str22: " & res.Str22 & vbNewLine)
            TextBoxRes.AppendText("Ortsteil: " & res.Ortsteil & vbNewLine)
            TextBoxRes.AppendText("PlzOut: " & res.PlzOut & vbNewLine)
            ' Here the place list comes from res.Orte rather than from a local array. Nothing in
            ' this handler makes sure that res.Orte and res.AlteOrte are arrays and not Nothing.
            Dim ResCount As Integer = res.Orte.Count
            TextBoxRes.AppendText("Anzahl Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                TextBoxRes.AppendText(res.Orte(i) & vbNewLine)
            Next
            ResCount = res.AlteOrte.Count
            TextBoxRes.AppendText("Anzahl alte Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                TextBoxRes.AppendText(res.AlteOrte(i).AlterName & " heißt jetzt " & res.AlteOrte(i).NeuerName &
                                      " (gefunden: " & res.AlteOrte(i).Found.ToString & ")" & vbNewLine)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The third address service mirrors the first one's signatures, except that old place names
    ''' come back as plain strings rather than TAlterOrt records.
    ''' </summary>
    Private Sub ButtonAddress3_Click(sender As Object, e As EventArgs) Handles ButtonAddress3.Click
        Dim OrteOrtsteile() As String = New String(-1) {}
        Dim AlteOrte() As String = New String(-1) {}
        Dim Str46 As String = "", Str22 As String = "", Ortsteil As String = "", PlzOut As String = ""
        Dim Res As Integer
        Dim ResTxt As String = "", Rewritten As String = ""
        Dim SplitStr() As String

        If TextBoxOrt.Text = "" Then
            Res = Adr3Client.GetPlzType(TextBoxUN.Text, TextBoxPW.Text,
                                        TextBoxPlz.Text, ResTxt)
            TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
            ' Res is overwritten by the second call, just as in the first address handler.
            If Res > 100 Then
                Res = Adr3Client.GetOrteOrtsteile(TextBoxUN.Text, TextBoxPW.Text,
                                                  TextBoxPlz.Text, 2, ResTxt, OrteOrtsteile)
                TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
                Dim ResCount As Integer = OrteOrtsteile.Count
                TextBoxRes.AppendText("Anzahl Orte: " & ResCount.ToString & vbNewLine)
                For i As Integer = 0 To ResCount - 1
                    TextBoxRes.AppendText(OrteOrtsteile(i) & vbNewLine)
                Next
            End If
        Else
            If TextBoxStr.Text = "" Then
                Res = Adr3Client.CheckPlzOrt(TextBoxUN.Text, TextBoxPW.Text,
                                             TextBoxPlz.Text, TextBoxOrt.Text,
                                             2, ResTxt, Rewritten, OrteOrtsteile, AlteOrte)
            Else
                Res = Adr3Client.CheckPlzOrtStr(TextBoxUN.Text, TextBoxPW.Text, TextBoxPlz.Text, TextBoxOrt.Text,
                                                TextBoxStr.Text, TextBoxHnr.Text, 2, ResTxt, Rewritten,
                                                Str46, Str22, Ortsteil, PlzOut, OrteOrtsteile, AlteOrte)
            End If
            TextBoxRes.AppendText("Ergebnis: " & Res.ToString & " (" & ResTxt & ")" & vbNewLine)
            TextBoxRes.AppendText("Rewritten: " & Rewritten & vbNewLine)
            TextBoxRes.AppendText("Str46: " & Str46 & vbNewLine)
            TextBoxRes.AppendText("Str22: " & Str22 & vbNewLine)
            TextBoxRes.AppendText("Ortsteil: " & Ortsteil & vbNewLine)
            TextBoxRes.AppendText("PlzOut: " & PlzOut & vbNewLine)
            Dim ResCount As Integer = OrteOrtsteile.Count
            TextBoxRes.AppendText("Anzahl Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                TextBoxRes.AppendText(OrteOrtsteile(i) & vbNewLine)
            Next
            ' Each old-place entry is a "|"-separated string that is taken apart below.
            ResCount = AlteOrte.Count
            TextBoxRes.AppendText("Anzahl alte Orte: " & ResCount.ToString & vbNewLine)
            For i As Integer = 0 To ResCount - 1
                ' Field 0 is compared with "+" to give the found flag, field 1 is the old name and
                ' field 2 is the new one. For example, "+|A|B" splits into {"+","A","B"} and
                ' prints "A heißt jetzt B (gefunden: True)". An entry with fewer than two "|"
                ' separators makes SplitStr(2) raise IndexOutOfRangeException.
                SplitStr = Split(AlteOrte(i), "|")
                TextBoxRes.AppendText(SplitStr(1) & " heißt jetzt " & SplitStr(2) &
                                      " (gefunden: " & (SplitStr(0) = "+").ToString & ")" & vbNewLine)
            Next
        End If
    End Sub
End Class
