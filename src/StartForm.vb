Imports App.Persistence

''' <summary>
''' The start-up screen that MainAqr's Load shows modally. While it is up it reads the machine's
''' board and processor identity into SharedState (shown and sent by ProActiv, checked by
''' ValidateActivation), then marks the program ready, so that WorkTable shows its wait dialog from
''' then on, and closes itself.
''' </summary>
Public Class StartForm
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Task.Factory.StartNew(AddressOf ReadMachineIdentity).ContinueWith(Sub(t)
                                                                              SharedState.IsReady = True
                                                                              Me.Close()
                                                                          End Sub, TaskScheduler.FromCurrentSynchronizationContext())
    End Sub

    Private Sub ReadMachineIdentity()
        SharedState.ReceiptPrefix = WmiValue("Win32_BaseBoard", "Manufacturer")
        SharedState.ActivationPartB = WmiValue("Win32_BaseBoard", "Product")
        SharedState.ActivationPartA = WmiValue("Win32_BaseBoard", "SerialNumber")
        SharedState.ActivationPartD = WmiValue("Win32_Processor", "Name")
        SharedState.ReportTitle = WmiValue("Win32_Processor", "Manufacturer")
        SharedState.ReportFooter = WmiValue("Win32_Processor", "Caption")
        SharedState.ActivationPartC = WmiValue("Win32_Processor", "ProcessorId")
    End Sub

    ''' <summary>
    ''' The property of the first instance of the class, or "" where WMI has none or fails (as
    ''' under Mono).
    ''' </summary>
    Private Shared Function WmiValue(ByVal wmiClass As String, ByVal wmiProperty As String) As String
        Try
            For Each mo As Management.ManagementObject In New Management.ManagementObjectSearcher("SELECT " & wmiProperty & " FROM " & wmiClass).Get()
                Return Trim("" & mo(wmiProperty))
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function
End Class
