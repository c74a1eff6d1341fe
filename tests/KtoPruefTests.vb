''' <summary>The window's four bank buttons against the bank-account check stub.</summary>
Public Class KtoPruefTests
    <Fact>
    Public Sub TestBlzKtoAnswersBankIbanAndBic()
        ' With every box at its default, four lines come back: the code, the bank name, the IBAN
        ' and the BIC.
        Dim res As String = Window.Click("ButtonTestBlzKto")
        Assert.Equal("Ergebnis: 1 (OK)" & vbNewLine & "Bankname: Demo-Bank" & vbNewLine &
                     "IBAN: DE32899999990000001234" & vbNewLine & "BIC: ABNKDEFFXXX" & vbNewLine, res)
    End Sub

    <Fact>
    Public Sub TestIbanBicChoosesTheCheckByTheFilledFields()
        ' With only the IBAN filled, the output has the same four-line form as the account-number
        ' check.
        Dim ibanOnly As String = Window.Click("ButtonTestIbanBic", "TextBoxIban", "DE10100200300000000018", "TextBoxBic", "")
        Assert.Equal("Ergebnis: 1 (OK)" & vbNewLine & "Bankname: Beispielbank Berlin" & vbNewLine &
                     "IBAN: DE10100200300000000018" & vbNewLine & "BIC: BSPLDEBBXXX" & vbNewLine, ibanOnly)

        ' With only the BIC filled, there is no Ergebnis line, just the BIC's name and its three
        ' scheme flags.
        Dim bicOnly As String = Window.Click("ButtonTestIbanBic", "TextBoxIban", "", "TextBoxBic", "BSPLDEHH")
        Assert.Equal("BicName: Beispielbank Hamburg" & vbNewLine & "SCT=1, SDD=0, B2B=0" & vbNewLine, bicOnly)

        ' With both filled but pointing to different banks, both blocks appear. The IBAN block
        ' comes first with code 6 and the BIC block comes last.
        Dim both As String = Window.Click("ButtonTestIbanBic", "TextBoxIban", "DE10100200300000000018", "TextBoxBic", "BSPLDEHHXXX")
        Assert.StartsWith("Ergebnis: 6 (BIC gehört nicht zur Bank der IBAN)" & vbNewLine & "Bankname: Beispielbank Berlin", both)
        Assert.EndsWith("BicName: Beispielbank Hamburg" & vbNewLine & "SCT=1, SDD=0, B2B=0" & vbNewLine, both)
        ' The eight-character "BSPLDEBB" counts as the same bank as the IBAN's "BSPLDEBBXXX", so
        ' the check gives 1.
        Assert.StartsWith("Ergebnis: 1 (OK)", Window.Click("ButtonTestIbanBic", "TextBoxIban", "DE10100200300000000018", "TextBoxBic", "BSPLDEBB"))
    End Sub

    <Fact>
    Public Sub TestCcChecksTheCardNumber()
        ' The spaced card number is accepted, and the result text names the card type.
        Assert.Equal("Ergebnis: 1 (OK (Visa))" & vbNewLine, Window.Click("ButtonCc", "TextBoxCc", "4556 0004 0007 4993"))
    End Sub

    <Fact>
    Public Sub SearchMatchesWholeWordsOrFragmentsInGermanBanks()
        ' The default search text finds one bank, printed as bank code, BIC, name and place.
        Assert.Equal("Anzahl: 1" & vbNewLine & "89999999 ABNKDEFFXXX Demo-Bank, Demo-Stadt" & vbNewLine, Window.Click("ButtonSearch"))
        ' Substring(0, 11) is exactly "Anzahl: " plus one digit and the two-character vbNewLine,
        ' so only the hit count is compared. As a whole word, "bank" matches one bank.
        Assert.Equal("Anzahl: 1" & vbNewLine, Window.Click("ButtonSearch", "TextBoxSearch", "bank").Substring(0, 11))
        ' With the check box on, "bank" also matches inside words and finds three banks.
        Dim fragments As String = Window.Click("ButtonSearch", "TextBoxSearch", "bank", "CheckBoxSearch", "True")
        Assert.StartsWith("Anzahl: 3" & vbNewLine, fragments)
        Assert.Contains("20030040 BSPLDEHHXXX Beispielbank Hamburg, Hamburg", fragments)
    End Sub

    <Fact>
    Public Sub FaultyInputsGetTheirResultCodes()
        ' A wrong check digit still fills the bank name, but the IBAN line stays empty.
        Assert.StartsWith("Ergebnis: 2 (Prüfziffer falsch)" & vbNewLine & "Bankname: Beispielbank Berlin" & vbNewLine & "IBAN: " & vbNewLine,
                          Window.Click("ButtonTestBlzKto", "TextBoxBlz", "10020030", "TextBoxKto", "19"))
        ' An unknown bank code leaves even the bank name empty.
        Assert.StartsWith("Ergebnis: 3 (Bankleitzahl unbekannt)" & vbNewLine & "Bankname: " & vbNewLine,
                          Window.Click("ButtonTestBlzKto", "TextBoxBlz", "55555555"))
        ' The IBAN from the IBAN-only case with its check digits changed from 10 to 11 gives 4.
        Assert.StartsWith("Ergebnis: 4 (IBAN ungültig)" & vbNewLine & "Bankname: " & vbNewLine,
                          Window.Click("ButtonTestIbanBic", "TextBoxIban", "DE11100200300000000018", "TextBoxBic", ""))
        ' The default card number fails its check digit, yet its type is still named.
        Assert.Equal("Ergebnis: 2 (Prüfziffer falsch (Visa))" & vbNewLine, Window.Click("ButtonCc"))
        ' A number starting with 9 gives 7 and no card type.
        Assert.Equal("Ergebnis: 7 (Kartennummer ungültig)" & vbNewLine, Window.Click("ButtonCc", "TextBoxCc", "9556000400074993"))
        Assert.StartsWith("Ergebnis: -1 (Zugriff verweigert)", Window.Click("ButtonTestBlzKto", "TextBoxPW", "falsch"))
    End Sub
End Class
