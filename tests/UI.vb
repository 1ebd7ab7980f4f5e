Imports System.Reflection

' Runs each test body on one thread, as the program runs on its one UI thread: forms and
' My.Application belong to the thread that made them.
Module UI
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly worker As Threading.Thread = StartWorker()

    Private Function StartWorker() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                          For Each body As Action In work.GetConsumingEnumerable()
                                              body()
                                          Next
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Makes the window as the program does and shows it, which raises Load.
    Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Function Field(ByVal form As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ' Raises a Timer's Tick or a control's Click as Windows Forms does.
    Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub
End Module
