' Part of the service stand-ins in stubs/: reads their small data files in data/ (lines of fields
' separated by ";", lines starting with "#" are comments) and checks the user name and password.
Public Module Data
    Public Const AccessDenied As Integer = -1

    Public Function Rows(file As String) As String()()
        Return System.IO.File.ReadAllLines(System.IO.Path.Combine(System.Web.HttpRuntime.AppDomainAppPath, "data", file), System.Text.Encoding.UTF8).
            Where(Function(l) l.Trim() <> "" AndAlso Not l.StartsWith("#")).
            Select(Function(l) l.Split(";"c)).ToArray()
    End Function

    Public Function Allowed(UN As String, PW As String) As Boolean
        Return Rows("users.txt").Any(Function(r) r(0) = UN AndAlso r(1) = PW)
    End Function

    ''' <summary>Sets the text of a result code from the given table and returns the code.</summary>
    Public Function Answer(code As Integer, texts As Dictionary(Of Integer, String), ByRef ResultText As String) As Integer
        ResultText = texts(code)
        Return code
    End Function
End Module
