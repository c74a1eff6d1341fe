''' <summary>The second client set and the 001 library's example.</summary>
Public Class ClientTests
    <Fact>
    Public Sub SecondClientSetReachesTheStubsThroughItsConfiguration()
        Dim text As String = Nothing
        ' This client checks the card number without spaces and gives 1, as the window's card
        ' button does with the spaced form.
        Assert.Equal(1, New TestWebService.WebKtoPruef.KtoPruefClient().TestCc("demo", "demo", "4556000400074993", text))
        ' Postcode 99990 is of type 102 here, while the window's default postcode is of type 101.
        Assert.Equal(102, New TestWebService.WebAddress.AddressClient().GetPlzType("demo", "demo", "99990", text))
        Assert.Equal("Postfach-Postleitzahl", text)
        ' Place and postcode are passed straight in: "DEMO-STADT" at 99998 comes back rewritten as
        ' "Demo-Stadt".
        Assert.Equal("Demo-Stadt", New TestWebService.WebAddress2.Address2Client().CheckPlzOrt("demo", "demo", "99998", "DEMO-STADT", 1).Rewritten)
        Dim rewritten As String = Nothing, str46 As String = Nothing, str22 As String = Nothing, ortsteil As String = Nothing, plzOut As String = Nothing
        Dim orte() As String = Nothing, alte() As String = Nothing
        ' All nine ByRef outputs must be passed even though only text is checked. House 10 in "Am
        ' Markt" gives 6.
        Assert.Equal(6, New TestWebService.WebAddress3.Address3Client().CheckPlzOrtStr("demo", "demo", "99999", "Demo-Stadt", "Am Markt", "10", 2,
                                                                                       text, rewritten, str46, str22, ortsteil, plzOut, orte, alte))
        Assert.Equal("Hausnummer unbekannt", text)
    End Sub

    <Fact>
    Public Sub LibraryExamplePrintsTheAddress2Answers()
        ' The working directory climbs four levels from the test output directory to the example's
        ' build folder. Backslashes become the platform's separator so the same path works under
        ' mono outside Windows.
        Dim start As New Diagnostics.ProcessStartInfo("mono", "Example.exe demo demo 99999 Demo-Stadt demo-str 5") With {
            .WorkingDirectory = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..\..\..\..\001_TestWebServiceWebAddress2\example\bin\Debug\net48".Replace("\", IO.Path.DirectorySeparatorChar))),
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using example As Diagnostics.Process = Diagnostics.Process.Start(start)
            ' Reading all output before WaitForExit keeps a full output pipe from stalling the
            ' child while the test waits for it.
            Dim output As String = example.StandardOutput.ReadToEnd()
            example.WaitForExit()
            ' The trailing empty element makes the expected text end with a line feed. Carriage
            ' returns are removed from the output, so CRLF and LF endings compare the same.
            Assert.Equal(String.Join(vbLf, "GetPlzType: 101 (Zustell-Postleitzahl)", "GetOrteOrtsteile: 1 (OK)", "  Demo-Stadt", "  Demo-Stadt OT Altstadt",
                                     "  Demo-Stadt OT Neustadt", "CheckPlzOrtStr: 1 (OK)",
                                     "  Rewritten: Demo-Stadt, Str46: Demo-Straße 5, Str22: Demo-Str. 5, Ortsteil: Altstadt, PlzOut: 99999",
                                     "  Orte: Demo-Stadt", "  Altdorf heißt jetzt Demo-Stadt (gefunden: False)", ""), output.Replace(vbCr, ""))
        End Using
    End Sub
End Class
