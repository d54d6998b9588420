' Stand-in for one member of System.Diagnostics.Process, Process.Start(fileName), which opens a
' document or web address in its default application (shell execute). Debian's Mono 6.8 looks up
' xdg-open for it but then reports that the file itself could not be run, and never runs xdg-open.
' Where the real call throws so, the name is handed on to xdg-open. Everything else is the real
' Process, through inheritance.
Friend Class Process
    Inherits System.Diagnostics.Process

    Public Overloads Shared Function Start(fileName As String) As System.Diagnostics.Process
        Try
            Return System.Diagnostics.Process.Start(fileName)
        Catch ex As ComponentModel.Win32Exception
            Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
        End Try
    End Function

End Class
