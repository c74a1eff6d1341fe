Imports System.Text.RegularExpressions

Public Class StartTests
    ''' <summary>The window opens and its Load makes the four clients from the configuration.</summary>
    <Fact>
    Public Sub WindowLoadCreatesTheFourClientsFromTheConfiguration()
        Window.Run(Sub(f)
                       Assert.True(f.Visible)
                       ' The array holds pairs: a private field name, then the file its endpoint
                       ' must point to. The loop steps by two through them.
                       Dim expected() As String = {"KtoClient", "KtoPruef.asmx", "AdrClient", "Address.asmx",
                                                   "Adr2Client", "Address2.asmx", "Adr3Client", "Address3.asmx"}
                       For i As Integer = 0 To expected.Length - 1 Step 2
                           ' The client fields are non-public, so reflection reads them from the
                           ' form instance.
                           Dim client As System.ServiceModel.ICommunicationObject = CType(f.GetType().GetField(expected(i),
                               Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), System.ServiceModel.ICommunicationObject)
                           ' CallByName reaches Endpoint.Address late-bound, so one line works for
                           ' all four client types.
                           Dim address As String = CallByName(CallByName(client, "Endpoint", CallType.Get), "Address", CallType.Get).ToString()
                           Assert.Equal("http://localhost/TestWebService/" & expected(i + 1), address)
                       Next
                   End Sub)
    End Sub

    ''' <summary>
    ''' Calls downloads the page and returns one {start, end} pair of times for each of its two
    ''' Method1 labels.
    ''' </summary>
    Private Shared Function Calls(page As String) As DateTime()()
        Dim html As String = New System.Net.WebClient().DownloadString("http://localhost/WebApp/" & page)
        ' The pattern matches the text Service1.Method1 answers with, wrapped in a Label span.
        ' Groups 3 and 4 are the start and end times.
        Dim spans = Regex.Matches(html, "<span id=""Label(\d)"">Method1\((\d+)\) ([\d:.]+)-([\d:.]+)</span>")
        ' Exactly two labels must be present, or the index checks below would be meaningless.
        Assert.Equal(2, spans.Count)
        Return spans.Cast(Of Match)().Select(Function(m) New DateTime() {DateTime.Parse(m.Groups(3).Value), DateTime.Parse(m.Groups(4).Value)}).ToArray()
    End Function

    ''' <summary>The second call starts only after the first has ended.</summary>
    <Fact>
    Public Sub SyncPageMakesTheTwoCallsOneAfterTheOther()
        Dim c = Calls("SyncPage.aspx")
        ' Sequential means the second call starts no earlier than the first one ends.
        Assert.True(c(1)(0) >= c(0)(1))
    End Sub

    ''' <summary>Both calls run at the same time.</summary>
    <Fact>
    Public Sub AsyncPageMakesTheTwoCallsAtTheSameTime()
        Dim c = Calls("AsyncPage.aspx")
        ' Overlap means the second call starts before the first one ends.
        Assert.True(c(1)(0) < c(0)(1))
    End Sub
End Class
