' Stand-in for the C64 Debugger emulator (a host program, not rebuilt): a plain window that shows
' the arguments it was started with, so that the front end has a debugger to start and embed.
Public Class DebuggerWindow
    Inherits Form

    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function prctl(operation As Integer, name As String, a3 As IntPtr, a4 As IntPtr, a5 As IntPtr) As Integer
    End Function

    Public Shared Sub Main(args As String())
        ' Under Mono the process is "mono": PR_SET_NAME gives it the debugger's name, by which the
        ' front end finds its debuggers.
        If Environment.OSVersion.Platform = PlatformID.Unix Then prctl(15, "C64Debugger", IntPtr.Zero, IntPtr.Zero, IntPtr.Zero)
        Application.Run(New DebuggerWindow(String.Join(" ", args)))
    End Sub

    Public Sub New(arguments As String)
        Text = "C64 Debugger (stand-in)"
        BackColor = Color.FromArgb(64, 49, 141)
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .ForeColor = Color.White, .Name = "ArgumentsLB",
                                     .Text = "C64 Debugger stand-in" & vbLf & "Arguments: [" & arguments & "]"})
    End Sub

End Class
