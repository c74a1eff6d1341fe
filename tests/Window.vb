Imports TestWebService

' The tests share the one web host and the one window thread: they run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's window as its start does, for each test anew, and clicks its buttons: the
''' program's application object is made first, as its start makes it. All windows live on one
''' thread, because the Windows Forms driver under Mono belongs to the thread that first used it.
''' </summary>
Public Class Window
    Private Shared ui As System.Threading.Thread
    Private Shared ReadOnly queue As New System.Collections.Concurrent.BlockingCollection(Of Action)

    ''' <summary>Opens a window, runs work with it on the window thread, closes it and waits.</summary>
    Public Shared Sub Run(work As Action(Of FormTestWebService))
        SyncLock queue
            If ui Is Nothing Then
                Activator.CreateInstance(GetType(FormTestWebService).Assembly.GetType("TestWebService.My.MyApplication"), True)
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
                              Using form As New FormTestWebService()
                                  form.Show()
                                  Application.DoEvents()
                                  work(form)
                                  form.Close()
                              End Using
                          Catch ex As Exception
                              failure = ex
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Sets the named inputs (text boxes, or "True"/"False" for a check box) after the defaults,
    ''' clicks the button and returns what it appended to the result box.
    ''' </summary>
    Public Shared Function Click(button As String, ParamArray inputs() As String) As String
        Dim appended As String = Nothing
        Run(Sub(f)
                For i As Integer = 0 To inputs.Length - 2 Step 2
                    Dim input As Control = f.Controls.Find(inputs(i), True)(0)
                    If TypeOf input Is CheckBox Then
                        CType(input, CheckBox).Checked = CBool(inputs(i + 1))
                    Else
                        input.Text = inputs(i + 1)
                    End If
                Next
                CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                appended = f.Controls.Find("TextBoxRes", True)(0).Text
            End Sub)
        Return appended
    End Function
End Class
