''' <summary>
''' Developer form that repositions the ToolStrips on the main window, either one by name or all at
''' once.
''' </summary>
Public Class ToolStripMove

    Private Sub Move_Click(sender As Object, e As EventArgs) Handles MoveBT.Click
        Dim cts = cdbf.GetAllControls(cdbf).OfType(Of ToolStrip).ToList

        For Each ct In cts
            ' Every ToolStrip whose Name matches is moved, and no match moves nothing.
            If ct.Name = NameTB.Text Then
                ' Val reads the number each text box starts with, so empty or non-numeric text
                ' counts as 0.
                ct.Location = New Point(Val(XTextBox.Text), Val(YTextBox.Text))
            End If
        Next

    End Sub

    Private Sub Positions_Click(sender As Object, e As EventArgs) Handles Positions.Click
        Dim cts = cdbf.GetAllControls(cdbf).OfType(Of ToolStrip).ToList

        For Each ct In cts

        Next

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Layout is suspended on the form and on every ToolStripPanel so that the moves below are
        ' not laid out one at a time.
        cdbf.SuspendLayout()

        Dim tsps = cdbf.GetAllControls(cdbf).OfType(Of ToolStripPanel).ToList
        For Each tsp In tsps
            tsp.SuspendLayout()
        Next

        'Do this for each toolstrip
        Dim cts = cdbf.GetAllControls(cdbf).OfType(Of ToolStrip).ToList
        Dim lastParentLocation As String = Nothing
        Dim lastParentName As String = Nothing
        For Each ct In cts
            ct.Parent.SuspendLayout()
            ' Toolstrips are grouped by their parent's location text, so two parents at the same
            ' location count as one group.
            If ct.Parent.Location.ToString <> lastParentLocation Then
                If Not lastParentLocation Is Nothing Then
                    For Each ict In cts 'This is for the keepin' toolbar
                        If ict.Name = lastParentName Then
                            ict.Location = New Point(0, 0)
                        End If
                    Next
                End If
                lastParentName = ct.Name
                lastParentLocation = ct.Parent.Location.ToString
            Else
                ' Each toolstrip after the first in a group goes to 0,0. The first one is moved
                ' only when the next group starts, or after the loop for the last group.
                ct.Location = New Point(0, 0)
            End If
            ct.Parent.ResumeLayout()

        Next
        For Each ict In cts.Where(Function(t) t.Name = lastParentName)
            ict.Location = New Point(0, 0)
        Next

        For Each tsp In tsps
            tsp.ResumeLayout()
        Next
        cdbf.ResumeLayout()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Move to 0,0
        Dim tsps = cdbf.GetAllControls(cdbf).OfType(Of ToolStripPanel).ToList
        For Each tsp In tsps
            For Each ct In tsp.Controls
                ' ct is a late-bound Object here, so every child control of a panel is moved, not
                ' only ToolStrips.
                ct.location = New Point(0, 0)
            Next
        Next
    End Sub
End Class
