''' <summary>
''' The program's message dialog. SharedState.ShowMessageDialog fills it and shows the default
''' instance; callers then read My.Forms.DialogMsg.DialogResult: OK, No or Cancel, from the
''' buttons' DialogResult (closing the window gives Cancel).
''' </summary>
Public Class DialogMsg
End Class
