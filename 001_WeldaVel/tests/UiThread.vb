Imports System.Threading
Imports System.Windows.Forms

' Runs test steps on one thread, as the program does: My.Application, My.Forms and their windows
' belong to the thread that made them.
Friend Module UiThread
    Private ReadOnly Steps As New System.Collections.Concurrent.BlockingCollection(Of Action)()
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                For Each s In Steps.GetConsumingEnumerable()
                                    s()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ' Runs body on the UI thread and waits for it, passing on what it throws.
    Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Steps.Add(Sub()
                      Try
                          body()
                      Catch ex As Exception
                          failure = ex
                      End Try
                      done.Set()
                  End Sub)
        If Not done.Wait(60000) Then Throw New TimeoutException("a UI step did not end: is a window left waiting?")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Runs action from the message loop a moment later, so that it reaches a window shown modally.
    Sub Soon(ByVal action As Action)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               action()
                           End Sub
        t.Start()
    End Sub

    ' Clicks the button with this text in the window that is about to be shown modally.
    Sub Answer(ByVal buttonText As String)
        Soon(Sub()
                 Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                 dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
             End Sub)
    End Sub

    ' Starts the program as its Main does, runs steps once its main window is up, closes every
    ' window the steps left open, and returns when the program has ended.
    Sub RunProgram(ByVal app As Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase, ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim idle As EventHandler = Nothing
        idle = Sub()
                   RemoveHandler Application.Idle, idle
                   Try
                       steps()
                   Catch ex As Exception
                       failure = ex
                   End Try
                   For Each open As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                       open.Close()
                   Next
               End Sub
        AddHandler Application.Idle, idle
        app.Run(New String() {})
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module
