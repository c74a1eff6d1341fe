' Client proxy for the Method1 operation of a SOAP service at a fixed local URL, built on
' SoapHttpClientProtocol. Method1 sends the integer and waits for the reply. BeginMethod1 starts
' the same request and returns at once. EndMethod1 waits if needed and reads the reply from that
' IAsyncResult.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/TestWebService/Service1")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' Each new proxy targets this address unless Url is changed afterwards.
            Me.Url = "http://localhost/TestWebService/Service1.asmx"
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestWebService/Service1/Method1", RequestNamespace:="http://tempuri.org/TestWebService/Service1", ResponseNamespace:="http://tempuri.org/TestWebService/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function Method1(ByVal input As Integer) As String
            Dim results() As Object = Me.Invoke("Method1", New Object() {input})
            ' The reply's single return value comes back as the first element.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginMethod1(ByVal input As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Method1", New Object() {input}, callback, asyncState)
        End Function
        
        Public Function EndMethod1(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits until that call ends and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
    End Class
End Namespace
