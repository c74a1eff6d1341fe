' Calls the web service's Method1 twice in turn, with 500 and then 200, and blocks on each reply
' before showing it in its label.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports WebApp.localhost

Public Class SyncPage
    Inherits System.Web.UI.Page

    Protected WithEvents Label1 As Label
    Protected WithEvents Label2 As Label


    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim proxy As New Service1()


        '呼び出し1
        Label1.Text = proxy.Method1(500)

        '呼び出し2
        Label2.Text = proxy.Method1(200)

    End Sub

End Class
