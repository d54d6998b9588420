Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.C64DebuggerGUI.DebuggerMainForm
        End Sub

    End Class

End Namespace

''' <summary>The running main form, for the program's other forms.</summary>
Public Module MainFormModule
    Public cdbf As DebuggerMainForm
End Module
