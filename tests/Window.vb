Imports TestWebService

''' <summary>
''' Opens the program's window as its start does and clicks its buttons. Every test shares one
''' window on one thread, because the Windows Forms driver under Mono belongs to the thread that
''' first used it.
''' </summary>
Public Class Window
    Private Shared ui As System.Threading.Thread
    Private Shared form As FormTestWebService
    Private Shared ReadOnly queue As New System.Collections.Concurrent.BlockingCollection(Of Action)

    ''' <summary>Runs work on the window's thread and waits for it.</summary>
    Public Shared Sub Run(work As Action(Of FormTestWebService))
        SyncLock queue
            If ui Is Nothing Then
                ui = New System.Threading.Thread(Sub()
                                                     For Each a In queue.GetConsumingEnumerable()
                                                         a()
                                                     Next
                                                 End Sub)
                ui.IsBackground = True
                ui.SetApartmentState(System.Threading.ApartmentState.STA)
                ui.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New System.Threading.ManualResetEventSlim()
            queue.Add(Sub()
                          Try
                              If form Is Nothing Then
                                  form = New FormTestWebService()
                                  form.Show()
                                  Application.DoEvents()
                              End If
                              work(form)
                          Catch ex As Exception
                              failure = ex
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Fills the named text boxes, clicks the button and returns what it appended.</summary>
    Public Shared Function Click(button As String, ParamArray inputs() As String) As String
        Dim appended As String = Nothing
        Run(Sub(f)
                For i As Integer = 0 To inputs.Length - 2 Step 2
                    CType(f.Controls.Find(inputs(i), True)(0), TextBox).Text = inputs(i + 1)
                Next
                Dim res As TextBox = CType(f.Controls.Find("TextBoxRes", True)(0), TextBox)
                Dim before As Integer = res.Text.Length
                CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                appended = res.Text.Substring(before)
            End Sub)
        Return appended
    End Function
End Class
