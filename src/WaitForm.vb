''' <summary>
''' Runs the given action on a background task once the form loads, and closes the form when that
''' task ends, whether or not it faulted.
''' </summary>
Public Class WaitForm
    Public Property Worker As Action
    Sub New(ByVal worker__1 As Action)
        InitializeComponent()

        If worker__1 Is Nothing Then
            Throw New ArgumentNullException()
        End If

        Worker = worker__1
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        ' The continuation is scheduled on the UI context, so Close runs on the form's own thread.
        Dim result = Task.Factory.StartNew(Worker).ContinueWith(Function(t)
                                                                     Me.Close()
                                                                     Return Nothing
                                                                 End Function, TaskScheduler.FromCurrentSynchronizationContext())
    End Sub
End Class
