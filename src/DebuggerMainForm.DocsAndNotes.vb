' Gives the form's documents tab, notes tab and status tip their behaviour. Viewer toolbar buttons
' drive the document viewer control, and the page box is kept in step with the viewer's current
' page. Favourites are named file paths stored as rows of the shared DocsFaves table; each add,
' open and delete looks a row up by the name typed in DocsFavesCB. Notes are a rich text box where
' bookmarks and highlights are coloured text, saved and loaded as plain text. Status messages
' share the UptimeTM timer with the tip rotation.
Imports System.IO

Partial Public Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ASCII code of the digit 9; with DigitZeroCode it bounds the keys DocsCurrent_KeyPress
    ''' accepts.
    ''' </summary>
    Const DigitNineCode As Int32 = &H39

    Const DigitZeroCode As Int32 = &H30

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DocsCurrent As System.Windows.Forms.ToolStripTextBox

#Region "Viewer Handling"

    Private Sub DocsPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsPrevPageBT.Click
        ' Previous Page
        DocsViewer.PreviousPage()
    End Sub

    Private Sub DocsNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsNextPageTS.Click
        ' Next Page
        DocsViewer.NextPage()
    End Sub

    Private Sub DocsPageLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsPageLayoutBT.Click
        ' Flips between continuous and single-page scrolling; any other scroll mode is left
        ' unchanged.
        Select Case DocsViewer.PageLayout.ScrollMode
            Case Gnostice.Documents.Controls.WinForms.ScrollMode.ContinuousPageScroll
                DocsViewer.PageLayout.ScrollMode = Gnostice.Documents.Controls.WinForms.ScrollMode.SinglePageScroll
            Case Gnostice.Documents.Controls.WinForms.ScrollMode.SinglePageScroll
                DocsViewer.PageLayout.ScrollMode = Gnostice.Documents.Controls.WinForms.ScrollMode.ContinuousPageScroll
        End Select
    End Sub

    Private Sub DocsPageFit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsPageFitBT.Click
        ' Steps to the next zoom mode by its numeric value and wraps from BestFit back to None, so
        ' repeated clicks cycle through every mode up to BestFit.
        Dim i As Integer = DocsViewer.Zoom.ZoomMode
        If DocsViewer.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.BestFit Then
            DocsViewer.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.None
        Else
            DocsViewer.Zoom.ZoomMode = i + 1
        End If
        UpdateStatusBarText("Document Zoom mode: " & DocsViewer.Zoom.ZoomMode.ToString)
    End Sub

    ''' <summary>
    ''' Disabling and re-enabling the timer restarts its interval, so the message gets a full
    ''' interval before the timer's next tick.
    ''' </summary>
    Private Sub UpdateStatusBarText(ByVal str As String)
        UptimeTM.Enabled = False
        UpdatePB.Image = My.Resources.information
        StatusTip.Text = str
        UptimeTM.Enabled = True
    End Sub

    Private Sub DocsRotateR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsRotateRBT.Click
        DocsViewer.RotatePagesClockwise90("")
    End Sub

    Private Sub DocsRotateL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsRotateLBT.Click
        DocsViewer.RotatePagesAntiClockwise90("")
    End Sub

    Private Sub DocsZoomIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsZoomInBT.Click
        DocsViewer.ZoomIn()
    End Sub

    Private Sub DocsZoomOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsZoomOutBT.Click
        DocsViewer.ZoomOut()
    End Sub

    Private Sub DocsViewer_PageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsViewer.PageChanged
        DocsCurrent.Text = DocsViewer.CurrentPage
    End Sub

    Private Sub DocsCurrent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DocsCurrent.KeyPress
        ' Rejects every key except backspace (8), enter (13) and the digits 0 to 9, so only page
        ' numbers can be typed.
        If Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 13 AndAlso (Asc(e.KeyChar) < DigitZeroCode Or Asc(e.KeyChar) > DigitNineCode) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DocsCurrent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsCurrent.Leave
        ' Puts back the viewer's real page number when focus leaves, so text typed but not acted
        ' on does not stay in the box.
        sender.text = DocsViewer.CurrentPage
    End Sub

    Private Sub DocsOpenInDefalutBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsOpenInDefalutBT.Click
        Try
            ' Opens the file with the program the shell associates with it; any failure is only
            ' logged.
            Process.Start(DocsViewer.ActiveDocument.FileName)
        Catch ex As Exception
            log.Err("whilst launching document from docs tab: " & ex.Message)
        End Try
    End Sub

    Private Sub DocsAddFaveBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsAddFaveBT.Click
        ' Add Favourites
        'first check there's actually a document active
        If Not DocsViewer.IsDocumentLoaded Then
            MsgBox(My.Resources.xDocsLoadDocFirst)
        ElseIf DocsFavesCB.Text = "" Then
            MsgBox(My.Resources.xDocsPleaseEnterName)
        Else
            Dim res As DataRow()
            ' Single quotes are doubled because the name is placed inside a quoted filter
            ' expression; a name like Dad's notes becomes 'Dad''s notes' and still matches.
            res = MainDb.Tables("DocsFaves").Select("Name = '" & DocsFavesCB.Text.Replace("'", "''") & "'")
            If res.Count > 0 Then
                ' Only Yes repoints the existing favourite (the first match) to the open file; No
                ' or Cancel leaves without the confirmation message or a resize.
                If MessageBox.Show("A favourite of this name already exists. Are you sure you want to update it to the present document?", "Favourite already exists", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                    res(0)("File") = DocsViewer.ActiveDocument.FileName
                Else
                    Exit Sub
                End If
            Else
                ' No favourite has this name yet, so a new row is added pairing the typed name
                ' with the open file's path.
                Dim newrow As DataRow = MainDb.Tables("DocsFaves").NewRow
                newrow("Name") = DocsFavesCB.Text
                newrow("File") = DocsViewer.ActiveDocument.FileName
                MainDb.Tables("DocsFaves").Rows.Add(newrow)
            End If
            MsgBox(String.Format(My.Resources.xDocsfaveAdded, DocsFavesCB.Text))
            ResizeDocsFaveCB()
        End If
    End Sub

    Private Sub OpenFavouriteBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenFavouriteBT.Click
        'Open Favourite
        Dim res As DataRow()
        ' Same quote-doubled name lookup as when adding; when nothing matches, the click does
        ' nothing.
        res = MainDb.Tables("DocsFaves").Select("Name = '" & DocsFavesCB.Text.Replace("'", "''") & "'")
        If res.Count >= 1 Then
            Try
                ' The first matching row's stored path is loaded; a missing or unreadable file is
                ' logged instead of shown.
                DocsViewer.LoadDocument(res(0)("File"))
                Updateview()
            Catch ex As Exception
                log.Err("Error whilst trying to open favourite doc: " & ex.Message)
            End Try
        End If

    End Sub

    Private Sub DocsDelFavesBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsDelFavesBT.Click
        'Delete Favourite
        Dim res As DataRow()
        res = MainDb.Tables("DocsFaves").Select("Name = '" & DocsFavesCB.Text.Replace("'", "''") & "'")
        If res.Count >= 1 Then
            If MessageBox.Show("Are you sure you want to delete this favourite?" & vbCr & _
                                  "(This doesn't delete the file)", "Favourite already exists", _
                                  MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                ' The name is read before the row is removed, so the confirmation can still quote
                ' it.
                Dim name As String = res(0)("Name")
                MainDb.Tables("DocsFaves").Rows.Remove(res(0))
                ResizeDocsFaveCB()
                MsgBox(String.Format(My.Resources.xDocsFaveDeleted, name))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Widens the drop-down to fit the longest favourite name, estimating each character as one
    ''' font point: 20 characters at 8 points gives 160. With no rows, or only empty names, the
    ''' width is left as it was.
    ''' </summary>
    Private Sub ResizeDocsFaveCB()
        Dim maxwidth As Integer = 0
        For Each faverow As DataRow In MainDb.Tables("DocsFaves").Rows
            maxwidth = Math.Max(maxwidth, faverow("Name").Length)
        Next
        If maxwidth > 0 Then
            DocsFavesCB.DropDownWidth = (maxwidth) * CInt(DocsFavesCB.Font.SizeInPoints)
        End If
    End Sub

#End Region

#Region "Tips handling"

    Private Sub NextTipBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextTipBT.Click
        RandomiseTip()
    End Sub
#End Region

#Region "Notes Handling"

    Private Sub SaveNotesBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveNotesBT.Click
        With Me.SFD
            .Title = "Choose where to save the file to"
            ' Clearing the name stops the previous file being offered. AddExtension appends .txt
            ' when none is typed, and OverwritePrompt asks before replacing a file.
            .FileName = ""
            .AddExtension = True
            .OverwritePrompt = True
            .Filter = "Text Files (*.txt)|*.txt"
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only the plain text is written, so bookmark and highlight colours are not kept
                ' in the file.
                File.WriteAllText(SFD.FileName, NotesRTB.Text)
            End If

        End With

    End Sub

    Private Sub LoadNotesBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadNotesBT.Click
        With OFD
            .FileName = ""
            .Title = "Choose notes file to load"
            .Filter = "Text Files (*.txt)|*.txt"
            If OFD.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim notestext As String = Nothing
                ' Reads the whole file and replaces all current notes with it.
                Using reader As New System.IO.StreamReader(OFD.FileName)
                    notestext = reader.ReadToEnd
                End Using
                NotesRTB.Text = notestext
            End If
        End With
    End Sub

    ''' <summary>
    ''' After the marker is inserted the caret sits just after it, so stepping back three characters
    ''' selects exactly the three marker characters to colour them.
    ''' </summary>
    Private Sub BookmarkBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BookmarkBT.Click
        ' write bookmark text 
        NotesRTB.SelectedText = "[x]"

        ' select that text...
        NotesRTB.Select(NotesRTB.SelectionStart - 3, 3)

        'change its colour
        NotesRTB.SelectionBackColor = GetContrastColor(My.Settings.ColNotesTextBoxBG)
        NotesRTB.SelectionColor = My.Settings.ColNotesHighlightFG
        'deselect again
        NotesRTB.DeselectAll()

    End Sub

    Private Sub DrawLineBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DrawLineBT.Click
        ' write line text 
        NotesRTB.SelectedText = "===========================================" & vbCr

    End Sub

    ''' <summary>
    ''' Toggles highlighting based on the selection's text colour. Highlighted text, or a mixed
    ''' selection (which reports an empty colour), goes back to normal colours. Normal text becomes
    ''' highlighted. Any other colour is left as it is.
    ''' </summary>
    Private Sub HighlightBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HighlightBT.Click
        Select Case NotesRTB.SelectionColor.ToArgb
            Case My.Settings.ColNotesHighlightFG.ToArgb
                NotesRTB.SelectionBackColor = My.Settings.ColNotesTextBoxBG
                NotesRTB.SelectionColor = My.Settings.ColNotesTextBoxFG
            Case System.Drawing.Color.Empty.ToArgb
                NotesRTB.SelectionBackColor = My.Settings.ColNotesTextBoxBG
                NotesRTB.SelectionColor = My.Settings.ColNotesTextBoxFG
            Case My.Settings.ColNotesTextBoxFG.ToArgb
                NotesRTB.SelectionBackColor = My.Settings.ColNotesHighlight
                NotesRTB.SelectionColor = My.Settings.ColNotesHighlightFG
        End Select
        NotesRTB.DeselectAll()
    End Sub

    Private Sub BookmarkNextBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BookmarkNextBT.Click
        ' bookmark next
        If NotesRTB.MaxLength Then
            Try
                ' Searching from three past the caret skips a marker that starts at the caret, so
                ' repeated clicks walk forward through the markers. When none is found, Find
                ' returns -1. Setting that as the caret position throws, and the catch turns this
                ' into a silent no-op.
                NotesRTB.SelectionStart = NotesRTB.Find("[x]", NotesRTB.SelectionStart + 3, RichTextBoxFinds.None)
            Catch ex As Exception
                ' bookmark wasn't found, do nothing
            End Try
        End If
    End Sub

    Private Sub ToTopBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToTopBT.Click
        ' to top
        NotesRTB.SelectionStart = 0
    End Sub

    Private Sub DocsSidebarBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocsSidebarBT.Click
        ' Shows or hides the viewer's navigation pane on each click.
        DocsViewer.NavigationPane.Visible = Not DocsViewer.NavigationPane.Visible
    End Sub
#End Region

#Region "Context Menus"
    ''' <summary>
    ''' Clicking the status icon shows a new tip. The timer is stopped first and started afterwards,
    ''' so the new tip gets a full interval before the next tick.
    ''' </summary>
    Private Sub UpdatePB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdatePB.Click
        UptimeTM.Stop()
        RandomiseTip()
        UptimeTM.Start()
    End Sub

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
