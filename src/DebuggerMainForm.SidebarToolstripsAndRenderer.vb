' Declares the form's toolstrip controls, a ShortcutType enum and a nested renderer that repaints
' toolstrip items and separators in colors read from My.Settings. The control fields are
' WithEvents, so the class's methods can attach to their events through Handles clauses. The
' renderer fills item backgrounds with a highlight or a background color depending on selection.
' It also draws horizontal separators as a thin line on that same background.
Partial Public Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers in this partial class bind to these controls; assigning a new
    ''' instance to a field moves those Handles bindings to the new control.
    ''' </summary>
    Friend WithEvents DocsFileTS As System.Windows.Forms.ToolStrip
    Friend WithEvents DocsOpenBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsAddFaveBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsDelFavesBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsOpsTS As System.Windows.Forms.ToolStrip
    Friend WithEvents DocsPrevPageBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsNextPageTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowDocsNavWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetDocsPsplitterWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSplitterWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocsRotateLBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsRotateRBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsZoomInBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsZoomOutBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsTotalPages As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DocsPageFitBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsPageLayoutBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel13 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DocsOpenInDefalutBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFavouriteBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents NextTipBT As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents NotesTS As System.Windows.Forms.ToolStrip
    Friend WithEvents LoadNotesBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveNotesBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DrawLineBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents HighlightBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BookmarkBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents BookmarkNextBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToTopBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocsSidebarBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Members take the values 0 to 4 in declared order, LocalUserPrograms being 0 and Startup 4.
    ''' </summary>
    Public Enum ShortcutType
        LocalUserPrograms
        AllUsersPrograms
        Desktop
        StartMenu
        Startup
    End Enum

    ''' <summary>
    ''' Takes effect only once a ToolStrip's Renderer, or ToolStripManager.Renderer, is set to an
    ''' instance. Colors are read from My.Settings at each paint, so a changed setting shows on the
    ''' next repaint.
    ''' </summary>
    Public Class MyRenderer
        Inherits ToolStripProfessionalRenderer

        Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

            'check the item selection state and set the appropriate backcolor
            'if you want the image margin to be painting as well you can adjust the rectangle
            Dim rc As New Rectangle(Point.Empty, e.Item.Size)
            ' IIf evaluates both settings and returns Object, which is then converted to Color; a
            ' selected item gets the highlight color.
            Dim c As Color = IIf(e.Item.Selected, My.Settings.ColTSHighlight, My.Settings.ToolStripBGColor)
            Using b As New SolidBrush(c)
                e.Graphics.FillRectangle(b, rc)
            End Using

        End Sub

        ''' <summary>
        ''' Covers buttons, labels and other non-menu items with the same selected-or-background
        ''' rule as menu items.
        ''' </summary>
        Protected Overrides Sub OnRenderItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)

            'this approach will work for all the other items
            Dim rc As New Rectangle(Point.Empty, e.Item.Size)
            Dim c As Color = IIf(e.Item.Selected, My.Settings.ColTSHighlight, My.Settings.ToolStripBGColor)
            Using b As New SolidBrush(c)
                e.Graphics.FillRectangle(b, rc)
            End Using

        End Sub


        Protected Overrides Sub OnRenderSeparator(e As System.Windows.Forms.ToolStripSeparatorRenderEventArgs)


            ' The brushes are created before the branch and disposed after it, so both paths
            ' release them even though the base path never uses them.
            Dim b As System.Drawing.Brush = New SolidBrush(My.Settings.ToolStripBGColor)
            Dim p As System.Drawing.Brush = New SolidBrush(My.Settings.ColMainTextFG)

            ' Only horizontal ToolStripSeparator items are custom-drawn; vertical separators fall
            ' back to the base renderer.
            If Not e.Vertical AndAlso TypeOf e.Item Is ToolStripSeparator Then
                Dim r As Rectangle = New Rectangle(Point.Empty, e.Item.Size)
                e.Graphics.FillRectangle(b, r)
                ' r.Height / 2 is floating division; for height 7 this gives 7 - 3.5 - 1 = 2.5,
                ' which rounds to even, so y is 2.
                Dim y As Integer = r.Bottom - (r.Height / 2) - 1
                ' The line is inset 3 pixels on the left and runs to the right edge.
                Dim startX As Integer = r.Left + 3
                Dim endX As Integer = r.Right
                Using pen As New Pen(p)
                    e.Graphics.DrawLine(pen, startX, y, endX, y)
                End Using
            Else
                MyBase.OnRenderSeparator(e)

            End If
            b.Dispose()
            p.Dispose()

        End Sub

    End Class

End Class
