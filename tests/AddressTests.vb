''' <summary>The window's three address buttons and CheckPlzOrtPof against the address stubs.</summary>
Public Class AddressTests
    ''' <summary>
    ''' Lines joins its arguments with vbNewLine and adds one more at the end, so Lines("a", "b")
    ''' gives "a", line break, "b", line break. Tests compare this against the whole text read back
    ''' from TextBoxRes, so that text must end with a line break.
    ''' </summary>
    Private Shared Function Lines(ParamArray text() As String) As String
        Return String.Join(vbNewLine, text) & vbNewLine
    End Function

    ''' <summary>
    ''' The theory runs once for each InlineData row. Only ButtonAddress2 expects the count label
    ''' "Anzahl Orte/Ortsteile: ", and all three buttons must give otherwise identical text.
    ''' </summary>
    <Theory>
    <InlineData("ButtonAddress", "Anzahl Orte: ")>
    <InlineData("ButtonAddress2", "Anzahl Orte/Ortsteile: ")>
    <InlineData("ButtonAddress3", "Anzahl Orte: ")>
    Public Sub AddressButtonTakesThePathOfTheFilledFields(button As String, placesLabel As String)
        ' With the place box cleared and every other box at its default, the expected text has the
        ' postcode type (101), then the result code and the three place and district names. It has
        ' no Rewritten or street lines.
        Assert.Equal(Lines("Ergebnis: 101 (Zustell-Postleitzahl)", "Ergebnis: 1 (OK)", placesLabel & "3",
                           "Demo-Stadt", "Demo-Stadt OT Altstadt", "Demo-Stadt OT Neustadt"),
                     Window.Click(button, "TextBoxOrt", ""))
        ' Filling in the place "altdorf" and clearing the street gives code 4 and the rewritten
        ' place "Demo-Stadt". All four street fields stay empty, and the old-name line reports
        ' found True.
        Assert.Equal(Lines("Ergebnis: 4 (Alter Ortsname)", "Rewritten: Demo-Stadt", "Str46: ", "Str22: ", "Ortsteil: ", "PlzOut: ",
                           "Anzahl Orte: 1", "Demo-Stadt", "Anzahl alte Orte: 1", "Altdorf heißt jetzt Demo-Stadt (gefunden: True)"),
                     Window.Click(button, "TextBoxOrt", "altdorf", "TextBoxStr", ""))
        ' With every box at its default, the code is 1 with both street forms, the district and
        ' PlzOut 99999. The same old-name line now reports found False.
        Assert.Equal(Lines("Ergebnis: 1 (OK)", "Rewritten: Demo-Stadt", "Str46: Demo-Straße 12", "Str22: Demo-Str. 12", "Ortsteil: Altstadt", "PlzOut: 99999",
                           "Anzahl Orte: 1", "Demo-Stadt", "Anzahl alte Orte: 1", "Altdorf heißt jetzt Demo-Stadt (gefunden: False)"),
                     Window.Click(button))
    End Sub

    <Fact>
    Public Sub CheckPlzOrtPofChecksTheBoxNumberOnEveryAddressClient()
        Dim text As String = Nothing, rewritten As String = Nothing, orte() As String = Nothing
        Dim alte() As TestWebService.WebAddressS.TAlterOrt = Nothing
        ' The first client returns the code and fills text, rewritten, orte and alte through ByRef
        ' arguments. Box "123" at postcode 99990 with a last argument of 0 gives 1, with no
        ' rewritten place.
        Assert.Equal(1, New TestWebService.WebAddressS.AddressClient().CheckPlzOrtPof("demo", "demo", "99990", "Demo-Stadt", "123", 0, text, rewritten, orte, alte))
        Assert.Equal({"OK", "", "Demo-Stadt"}, {text, rewritten, orte.Single()})

        ' The second client returns a single TAddressResult object instead of using ByRef outputs.
        ' Box "1000" at the same postcode gives 8, but Rewritten is still filled.
        Dim res As TestWebService.WebAddress2S.TAddressResult = New TestWebService.WebAddress2S.Address2Client().CheckPlzOrtPof("demo", "demo", "99990", "Demo-Stadt", "1000", 2)
        Assert.Equal({"8", "Postfach gehört nicht zur Postleitzahl", "Demo-Stadt"}, {res.Result.ToString(), res.ResultText, res.Rewritten})

        Dim alte3() As String = Nothing
        ' The third client returns its old names as plain strings rather than TAlterOrt. The old
        ' place "Altdorf" gives 4 and a single old-name entry.
        Assert.Equal(4, New TestWebService.WebAddress3S.Address3Client().CheckPlzOrtPof("demo", "demo", "99990", "Altdorf", "7", 2, text, rewritten, orte, alte3))
        Assert.Equal({"Demo-Stadt", "+|Altdorf|Demo-Stadt"}, {rewritten, alte3.Single()})
    End Sub

    <Fact>
    Public Sub FaultyAddressesGetTheirResultCodes()
        ' Equal rather than StartsWith: for an unknown postcode, the code line must be the whole
        ' output.
        Assert.Equal(Lines("Ergebnis: 2 (Postleitzahl unbekannt)"), Window.Click("ButtonAddress", "TextBoxPlz", "12345", "TextBoxOrt", ""))
        Assert.StartsWith(Lines("Ergebnis: 3 (Ort gehört nicht zur Postleitzahl)", "Rewritten: "),
                          Window.Click("ButtonAddress3", "TextBoxOrt", "Beispielstadt"))
        Assert.StartsWith(Lines("Ergebnis: 5 (Straße unbekannt)", "Rewritten: Demo-Stadt", "Str46: "),
                          Window.Click("ButtonAddress2", "TextBoxStr", "Hauptstraße"))
        ' House number 30 gives 7 yet still fills both street forms, the district and a PlzOut
        ' (99998) that differs from the default postcode.
        Assert.StartsWith(Lines("Ergebnis: 7 (Straße und Hausnummer gehören zu einer anderen Postleitzahl)", "Rewritten: Demo-Stadt",
                                "Str46: Demo-Straße 30", "Str22: Demo-Str. 30", "Ortsteil: Neustadt", "PlzOut: 99998"),
                          Window.Click("ButtonAddress", "TextBoxHnr", "30"))
        ' The user name "gast" gives -1, and every following field is empty with zero places.
        Assert.StartsWith(Lines("Ergebnis: -1 (Zugriff verweigert)", "Rewritten: ", "Str46: ", "Str22: ", "Ortsteil: ", "PlzOut: ", "Anzahl Orte: 0"),
                          Window.Click("ButtonAddress2", "TextBoxUN", "gast"))
    End Sub
End Class
