' Starts two calls to the web service's Method1 at once before PreRequestHandlerPage.aspx runs,
' and hands ASP.NET one IAsyncResult that covers both. BeginPreRequestHandlerExecute links a
' MyProxy and a MyAsyncResult to each other. MyCallback counts down their shared Pending field and
' signals ASP.NET when it reaches zero. EndPreRequestHandlerExecute then moves both results into
' Context.Items for the page.
Imports System.Web
Public Class [Global]
    Inherits System.Web.HttpApplication

    Public Sub New()
        ' Has ASP.NET run the Begin/End pair on each request just before the page handler, waiting
        ' on the returned IAsyncResult.
        AddOnPreRequestHandlerExecuteAsync(New BeginEventHandler(AddressOf Me.BeginPreRequestHandlerExecute), New EndEventHandler(AddressOf Me.EndPreRequestHandlerExecute))
    End Sub

    Public Function BeginPreRequestHandlerExecute(ByVal sender As Object, ByVal e As EventArgs, ByVal cb As AsyncCallback, ByVal extraData As Object) As IAsyncResult

        ' Case is ignored, but the path must match exactly; the query string is not part of
        ' AbsolutePath.
        If String.Compare(Request.Url.AbsolutePath, "/WebApp/PreRequestHandlerPage.aspx", True) = 0 Then
            Dim WebService As MyProxy = New MyProxy()

            WebService.Res = New MyAsyncResult()
            WebService.Res.Callback = cb
            WebService.Res.State = extraData
            WebService.Res.Proxy = WebService

            ' The proxy is passed as each call's state so that MyCallback can reach the shared
            ' MyAsyncResult.
            WebService.Res.result1 = WebService.BeginMethod1(500, AddressOf MyCallback, WebService)
            WebService.Res.result2 = WebService.BeginMethod1(300, AddressOf MyCallback, WebService)
            ' Both results are stored: this step counts as the third of the three that MyCallback waits for.
            MyCallback(WebService.Res.result2)

            Return WebService.Res
        Else
            ' With result1 left as Nothing, this result reports itself complete and completed
            ' synchronously, with no state or wait handle.
            Return New MyAsyncResult()
        End If

    End Function
    ''' <summary>
    ''' Runs once as each service call finishes, and once when BeginPreRequestHandlerExecute has stored
    ''' both results. ASP.NET is signalled once, by the last of the three.
    ''' </summary>
    Public Sub MyCallback(ByVal ar As IAsyncResult)
        Dim WebService As MyProxy = ar.AsyncState

        ' Interlocked keeps the count right when callbacks finish on different threads, for
        ' example 3, 2, 1, 0, and only the step that reaches 0 calls back.
        If Threading.Interlocked.Decrement(WebService.Res.Pending) = 0 Then
            WebService.Res.Callback(WebService.Res)
        End If

    End Sub
    Public Sub EndPreRequestHandlerExecute(ByVal ar As IAsyncResult)

        'すべてのリクエストでこの処理は行われます
        If String.Compare(Request.Url.AbsolutePath, "/WebApp/PreRequestHandlerPage.aspx", True) = 0 Then

            Dim Res As MyAsyncResult = ar
            Dim WebService As MyProxy = Res.Proxy

            Dim Result As String

            '戻り値１の処理
            Result = WebService.EndMethod1(WebService.Res.result1)
            ' These keys match the ones PreRequestHandlerPage reads; EndMethod1 raises any error
            ' from its call here, before the second result is read.
            Context.Items.Add("WebServiceResult1", Result)


            '戻り値２の処理
            Result = WebService.EndMethod1(WebService.Res.result2)
            Context.Items.Add("WebServiceResult2", Result)

            '最後にページに移行する

        End If


    End Sub

    Public Class MyProxy
        Inherits localhost.Service1
        Public Res As MyAsyncResult
    End Class

    Public Class MyAsyncResult
        Implements IAsyncResult
        Public result1 As IAsyncResult
        Public result2 As IAsyncResult
        Public Callback As AsyncCallback
        Public State As Object
        Public Proxy As MyProxy
        ' The two service calls and the storing of their results still to finish.
        Public Pending As Integer = 3
        Public ReadOnly Property AsyncState() As Object Implements System.IAsyncResult.AsyncState
            Get
                ' This stays Nothing until the calls are started, as for requests on other paths.
                If result1 Is Nothing Then
                    'EndHandlerがいないように
                    Return Nothing
                Else
                    Return State
                End If
            End Get
        End Property

        Public ReadOnly Property AsyncWaitHandle() As System.Threading.WaitHandle Implements System.IAsyncResult.AsyncWaitHandle
            Get

                If result1 Is Nothing Then
                    Return Nothing
                Else
                    Return result1.AsyncWaitHandle
                End If

            End Get
        End Property

        Public ReadOnly Property CompletedSynchronously() As Boolean Implements System.IAsyncResult.CompletedSynchronously
            Get
                If result1 Is Nothing Then
                    Return True
                End If
                ' And evaluates both flags, so this is true only when both calls finished
                ' synchronously.
                Return result1.CompletedSynchronously And result2.CompletedSynchronously
            End Get
        End Property

        Public ReadOnly Property IsCompleted() As Boolean Implements System.IAsyncResult.IsCompleted
            Get
                If result1 Is Nothing Then
                    Return True
                End If
                Return result1.IsCompleted And result2.IsCompleted
            End Get
        End Property
    End Class

End Class
