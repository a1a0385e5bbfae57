' Stand-in for the Windows API Code Pack (Microsoft.WindowsAPICodePack.Taskbar): there is no Windows
' taskbar here, so setting its progress state does nothing, and a jump list is an empty type.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Enum TaskbarProgressBarState
        NoProgress = 0
    End Enum

    Public Class TaskbarManager
        Public Shared ReadOnly Property Instance As New TaskbarManager()

        Public Sub SetProgressState(ByVal state As TaskbarProgressBarState)
            ' There is no taskbar button to show the state on.
        End Sub
    End Class

    Public Class JumpList
    End Class

End Namespace
