' Shows in two labels the web service results that Global's EndPreRequestHandlerExecute stored in
' Context.Items earlier in the same request.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports WebApp.localhost

Public Class PreRequestHandlerPage
    Inherits System.Web.UI.Page

    Protected WithEvents Label1 As Label
    Protected WithEvents Label2 As Label


    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Label1.Text = Context.Items("WebServiceResult1")
        Label2.Text = Context.Items("WebServiceResult2")


    End Sub

End Class
