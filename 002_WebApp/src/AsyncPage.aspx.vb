Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports WebApp.localhost


Public Class AsyncPage
    Inherits System.Web.UI.Page

    Private Sub Page_Init(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: This method call is required by the Web Form Designer
        'Do not modify it using the code editor.
        InitializeComponent()
    End Sub

#Region " Web Form Designer Generated Code "

    'This call is required by the Web Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

    Protected WithEvents Label1 As Label
    Protected WithEvents Label2 As Label

    Private designerPlaceholderDeclaration As System.Object

#End Region


    ''' <summary>
    ''' Both calls are started before either is ended, so they run at the same time. Each EndMethod1
    ''' blocks this request thread until its own call has finished.
    ''' </summary>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim proxy As New Service1()

        Dim asyncResult1 As IAsyncResult
        Dim asyncResult2 As IAsyncResult


        '呼び出し1
        asyncResult1 = proxy.BeginMethod1(500, Nothing, Nothing)

        '呼び出し2
        asyncResult2 = proxy.BeginMethod1(200, Nothing, Nothing)

        '結果取得1
        Label1.Text = proxy.EndMethod1(asyncResult1)

        '結果取得2
        Label2.Text = proxy.EndMethod1(asyncResult2)

    End Sub

End Class
