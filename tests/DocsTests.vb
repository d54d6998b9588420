''' <summary>Docs tab: the document viewer and its favourites.</summary>
<Collection("Program")>
Public Class DocsTests
    Implements IDisposable

    ''' <summary>
    ''' Both files are rewritten by every constructor, so no test depends on what another test left
    ''' behind.
    ''' </summary>
    Private ReadOnly Pdf As String = Path.Combine(Folder, "two pages.pdf")
    Private ReadOnly Png As String = Path.Combine(Folder, "picture.png")

    Public Sub New()
        ' A minimal PDF whose page tree lists two page objects with Count 2. The viewer should
        ' therefore report two pages.
        File.WriteAllText(Pdf, "%PDF-1.4" & vbLf & "1 0 obj << /Type /Catalog /Pages 2 0 R >> endobj" & vbLf &
                               "2 0 obj << /Type /Pages /Kids [3 0 R 4 0 R] /Count 2 >> endobj" & vbLf &
                               "3 0 obj << /Type /Page /Parent 2 0 R >> endobj" & vbLf &
                               "4 0 obj << /Type /Page /Parent 2 0 R >> endobj" & vbLf & "trailer << /Root 1 0 R >>" & vbLf & "%%EOF")
        ' A blank 40×30 image, opened later as a one-page document.
        Using bmp As New Bitmap(40, 30)
            bmp.Save(Png, Imaging.ImageFormat.Png)
        End Using
        StartFresh()
        ' Opens the sidebar on the Docs tab, so the Docs strips are shown before each test.
        Run(Sub()
                Program.MainSplitContainer.Panel1Collapsed = False
                Program.LHSTabControl.SelectTab("Docs")
            End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub

    ''' <summary>
    ''' Joins the page box and the total label. For example, "1" and "/2" give "1/2"; the slash
    ''' comes from the total label, since the box alone reads "1".
    ''' </summary>
    Private Function Page() As String
        Return [Get](Function() Program.DocsCurrent.Text & Program.DocsTotalPages.Text)
    End Function

    Private Sub Open(file As String)
        ' The path answers the file dialog: it is typed into the dialog's editable combo box and
        ' Open is clicked.
        Run(Sub() Program.DocsOpenBT.PerformClick(), file)
    End Sub

    <Fact>
    Public Sub OpenADocumentAndTurnItsPages()
        Open(Pdf)
        Assert.Equal("1/2", Page())
        Assert.True([Get](Function() Program.DocsOpsTS.Enabled))
        Run(Sub() Program.DocsNextPageTS.PerformClick())
        Assert.Equal("2/2", Page())
        ' Next on the last page stays at 2/2. Two Prev clicks from page 2 stop at 1 and do not
        ' wrap.
        Run(Sub() Program.DocsNextPageTS.PerformClick())
        Assert.Equal("2/2", Page())
        Run(Sub() Program.DocsPrevPageBT.PerformClick())
        Run(Sub() Program.DocsPrevPageBT.PerformClick())
        Assert.Equal("1/2", Page())
        ' Opening a second file replaces the active document rather than adding one.
        Open(Png)
        Assert.Equal("1/1", Page())
        Assert.Equal(Png, [Get](Function() Program.DocsViewer.ActiveDocument.FileName))
    End Sub

    <Fact>
    Public Sub OpenAFileThatIsNoDocumentIsLogged()
        Dim bad = Path.Combine(Folder, "bad.png")
        ' Text under a .png name. Run gets no answers here, so any dialog fails the test; the
        ' failure may only be logged.
        File.WriteAllText(bad, "not an image")
        Open(bad)
        Assert.Contains("Whilst trying to open doc in Docs", LogText())
        Assert.False([Get](Function() Program.DocsViewer.IsDocumentLoaded))
    End Sub

    <Fact>
    Public Sub ThePageBoxTakesDigitsOnlyAndShowsTheRealPageWhenLeft()
        Open(Pdf)
        Dim box = [Get](Function() Program.DocsCurrent.TextBox)
        ' Raises OnKeyPress on the inner TextBox and returns Handled. True means the key was
        ' rejected. Letters are rejected; digits and backspace (8) pass.
        Dim press = Function(c As Char) [Get](Function()
                                                   Dim e As New KeyPressEventArgs(c)
                                                   Raise(box, "OnKeyPress", e)
                                                   Return e.Handled
                                               End Function)
        Assert.True(press("x"c))
        Assert.False(press("7"c))
        Assert.False(press(ChrW(8)))
        ' Page 7 of a two-page document is typed. Leaving the box must put back the page actually
        ' shown, 1.
        Run(Sub()
                Program.DocsCurrent.Text = "7"
                Raise(box, "OnLeave", EventArgs.Empty)
            End Sub)
        Assert.Equal("1", [Get](Function() Program.DocsCurrent.Text))
    End Sub

    <Fact>
    Public Sub ZoomRotateLayoutAndNavigationPane()
        Open(Pdf)
        Dim viewer = Program.DocsViewer
        Run(Sub() Program.DocsZoomInBT.PerformClick())
        Dim zoomedIn = [Get](Function() viewer.Zoom.ZoomPercent)
        Run(Sub() Program.DocsZoomOutBT.PerformClick())
        ' Zoom out is compared with the zoomed-in value, not the starting one, so the test does
        ' not depend on the initial zoom.
        Assert.True([Get](Function() viewer.Zoom.ZoomPercent) < zoomedIn)

        Run(Sub() Program.DocsRotateRBT.PerformClick())
        Assert.Equal(Gnostice.Documents.Controls.WinForms.RotationAngle.Rotate90, [Get](Function() viewer.PageRotation))
        ' Two left turns from 90 degrees pass through 0 and land on 270.
        Run(Sub() Program.DocsRotateLBT.PerformClick())
        Run(Sub() Program.DocsRotateLBT.PerformClick())
        Assert.Equal(Gnostice.Documents.Controls.WinForms.RotationAngle.Rotate270, [Get](Function() viewer.PageRotation))

        Run(Sub() Program.DocsPageLayoutBT.PerformClick())
        Assert.Equal(Gnostice.Documents.Controls.WinForms.ScrollMode.SinglePageScroll, [Get](Function() viewer.PageLayout.ScrollMode))
        Run(Sub() Program.DocsPageLayoutBT.PerformClick())
        Assert.Equal(Gnostice.Documents.Controls.WinForms.ScrollMode.ContinuousPageScroll, [Get](Function() viewer.PageLayout.ScrollMode))

        ' The pane's starting visibility is not fixed, so the test only checks that the button
        ' flips it.
        Dim visible = [Get](Function() viewer.NavigationPane.Visible)
        Run(Sub() Program.DocsSidebarBT.PerformClick())
        Assert.NotEqual(visible, [Get](Function() viewer.NavigationPane.Visible))
    End Sub

    <Fact>
    Public Sub ZoomModeCyclesToBestFitThenNoneWithItsStatusText()
        Open(Pdf)
        ' Three clicks must step through BestFit, then None, then ActualSize, each named in the
        ' status text.
        Run(Sub() Program.DocsPageFitBT.PerformClick())
        Assert.Equal("Document Zoom mode: BestFit", [Get](Function() Program.StatusTip.Text))
        Run(Sub() Program.DocsPageFitBT.PerformClick())
        Assert.Equal("Document Zoom mode: None", [Get](Function() Program.StatusTip.Text))
        Run(Sub() Program.DocsPageFitBT.PerformClick())
        Assert.Equal("Document Zoom mode: ActualSize", [Get](Function() Program.StatusTip.Text))
    End Sub

    <Fact>
    Public Sub OpenInTheDefaultApplicationNeedsADocument()
        ' With no document loaded, the launch fails on a null reference. That failure is only
        ' logged.
        Run(Sub() Program.DocsOpenInDefalutBT.PerformClick())
        Assert.Contains("whilst launching document from docs tab: Object reference not set", LogText())
        Open(Pdf)
        ' Deleting the log means the DoesNotContain check sees only the second click.
        File.Delete(LogFile)
        Run(Sub() Program.DocsOpenInDefalutBT.PerformClick())
        Assert.Equal({Pdf}, Browsed(1))
        Assert.DoesNotContain("whilst launching", LogText())
    End Sub

    <Fact>
    Public Sub FavouritesAddOverwriteOpenAndDelete()
        ' Each favourite row becomes "Name=File", so both the name and the stored path are
        ' compared.
        Dim faves = Function() [Get](Function() Program.MainDb.Tables("DocsFaves").Rows.Cast(Of DataRow).Select(Function(r) r("Name") & "=" & r("File")).ToList)
        ' Without a document the program says to load one first. With a document but an empty name
        ' box it asks for a name.
        Assert.Equal({C64DebuggerGUI.My.Resources.xDocsLoadDocFirst}, Run(Sub() Program.DocsAddFaveBT.PerformClick(), DialogResult.OK))
        Open(Pdf)
        Assert.Equal({C64DebuggerGUI.My.Resources.xDocsPleaseEnterName}, Run(Sub() Program.DocsAddFaveBT.PerformClick(), DialogResult.OK))

        Run(Sub() Program.DocsFavesCB.Text = "Manual")
        Assert.Equal({"'Manual' doc added to favourites."}, Run(Sub() Program.DocsAddFaveBT.PerformClick(), DialogResult.OK))
        Assert.Equal({"Manual=" & Pdf}, faves())

        Open(Png)
        Run(Sub() Program.DocsFavesCB.Text = "Manual")
        ' Reusing a name asks before overwriting. No keeps the old file; Yes then OK replaces it
        ' with the PNG.
        Run(Sub() Program.DocsAddFaveBT.PerformClick(), DialogResult.No)
        Assert.Equal({"Manual=" & Pdf}, faves())
        Run(Sub() Program.DocsAddFaveBT.PerformClick(), DialogResult.Yes, DialogResult.OK)
        Assert.Equal({"Manual=" & Png}, faves())

        Open(Pdf)
        ' Opening the favourite loads its stored file (the PNG) in place of the PDF that is open.
        Run(Sub()
                Program.DocsFavesCB.Text = "Manual"
                Program.OpenFavouriteBT.PerformClick()
            End Sub)
        Assert.Equal(Png, [Get](Function() Program.DocsViewer.ActiveDocument.FileName))

        Run(Sub() Program.DocsFavesCB.Text = "Manual")
        ' Deletion asks for confirmation, then reports the deletion. The row is removed from the
        ' table.
        Assert.Equal({"Are you sure you want to delete this favourite?" & vbCr & "(This doesn't delete the file)", "Doc title 'Manual' deleted from favourites listings."},
                     Run(Sub() Program.DocsDelFavesBT.PerformClick(), DialogResult.Yes, DialogResult.OK))
        Assert.Empty(faves())
    End Sub

    <Fact>
    Public Sub TheViewersLicenceIsRefusedAndLoggedAndTheViewerStillWorks()
        ' The licence refusal is logged during startup, before any test step runs. The PNG still
        ' opens afterwards.
        Dim log = LogText()
        Assert.Contains("ERROR Whilst applying gnostic licence: Licence key refused", log)
        Assert.Contains("The docs functionality will not work now.", log)
        Open(Png)
        Assert.Equal("1/1", Page())
    End Sub

End Class
