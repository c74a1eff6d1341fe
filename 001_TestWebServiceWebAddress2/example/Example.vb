''' <summary>
''' Example of the library's Address2Client: checks the post code, town, street and house number
''' given on the command line against the Address2 service of the configuration and prints the
''' answers. Usage: Example.exe UN PW PLZ ORT STR HNR
''' </summary>
Module Example
    Sub Main(args() As String)
        ' The answers are of 003's message types, which the library hands on: they are read late-bound.
        Dim client As Object = New TestWebService.WebAddress2.Address2Client()
        Dim res As Object = client.GetPlzType(args(0), args(1), args(2))
        Console.WriteLine("GetPlzType: " & res.Result & " (" & res.ResultText & ")")

        Dim resTxt As String = ""
        Dim orteOrtsteile() As String = New String(-1) {}
        Dim rc As Integer = client.GetOrteOrtsteile(args(0), args(1), args(2), 2, resTxt, orteOrtsteile)
        Console.WriteLine("GetOrteOrtsteile: " & rc & " (" & resTxt & ")")
        For Each ort As String In orteOrtsteile
            Console.WriteLine("  " & ort)
        Next

        res = client.CheckPlzOrtStr(args(0), args(1), args(2), args(3), args(4), args(5), 2)
        Console.WriteLine("CheckPlzOrtStr: " & res.Result & " (" & res.ResultText & ")")
        Console.WriteLine("  Rewritten: " & res.Rewritten & ", Str46: " & res.Str46 & ", Str22: " & res.Str22 &
                          ", Ortsteil: " & res.Ortsteil & ", PlzOut: " & res.PlzOut)
        Console.WriteLine("  Orte: " & String.Join(", ", CType(res.Orte, String())))
        For Each alt As Object In res.AlteOrte
            Console.WriteLine("  " & alt.AlterName & " heißt jetzt " & alt.NeuerName & " (gefunden: " & alt.Found & ")")
        Next
        client.Close()
    End Sub
End Module
