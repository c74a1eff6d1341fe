' Stand-in for the outside service Service1 that 002_WebApp's pages call. Method1 waits the given
' number of milliseconds and answers with the times it started and ended.
<WebService(Namespace:="http://tempuri.org/TestWebService/Service1")>
Public Class Service1
    Inherits WebService

    <WebMethod(), SoapDocumentMethod("http://tempuri.org/TestWebService/Service1/Method1", RequestNamespace:="http://tempuri.org/TestWebService/Service1", ResponseNamespace:="http://tempuri.org/TestWebService/Service1", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Bare)>
    Public Function Method1(ByVal input As Integer) As String
        Dim started As DateTime = DateTime.Now
        System.Threading.Thread.Sleep(input)
        Return String.Format("Method1({0}) {1:HH:mm:ss.fff}-{2:HH:mm:ss.fff}", input, started, DateTime.Now)
    End Function
End Class
