' Stand-in for the maker's utility library (stigzler.utility, not served): the program's logger.
' Lines go to Program.LOG beside the running program.
Namespace stigzler.utility.logger

    Public Class Log

        ''' <summary>Log(text, level) lines are written only when level is at most LogLevel.</summary>
        Public Property LogLevel As Integer

        Public ReadOnly Property FilePath As String

        Public Sub New(Optional LogLevel As Integer = 1)
            Me.LogLevel = LogLevel
            FilePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Program.LOG")
        End Sub

        Public Sub Log(Text As String, Optional Level As Integer = 1)
            If Level <= LogLevel Then Write("INFO ", Text)
        End Sub

        ''' <summary>Errors are always written, whatever the level.</summary>
        Public Sub Err(Text As String)
            Write("ERROR", Text)
        End Sub

        Private Sub Write(Kind As String, Text As String)
            SyncLock Me
                File.AppendAllText(FilePath, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Kind & " " & Text & Environment.NewLine)
            End SyncLock
        End Sub

    End Class

End Namespace
