''' <summary>Developer window that shows a table of the program in its grid DGV.</summary>
Public Class DebugWindow
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGV As New DataGridView With {.Dock = DockStyle.Fill, .Name = "DGV"}

    Public Sub New()
        Text = "Debug"
        Controls.Add(DGV)
    End Sub

End Class
