<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowComesUp()
        Try
            StartFresh()
            Assert.True([Get](Function() Program.Visible AndAlso Program.IsHandleCreated))
            Assert.Same(Program, [Get](Function() C64DebuggerGUI.My.MyProject.Forms.DebuggerMainForm))
        Finally
            Close()
        End Try
    End Sub

End Class
