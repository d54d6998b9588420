' Stand-in for the Gnostice document viewer (commercial, not served). A renderer is not rebuilt
' here: the viewer counts the pages of the document it is given (image frames through
' System.Drawing, a PDF's page objects, one page for other types) and shows an image page as
' itself, every other page as a blank sheet with its number.
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions

Namespace Gnostice.Documents

    Public NotInheritable Class Framework
        ''' <summary>The licence check stays in force: every key is refused.</summary>
        Public Shared Sub ActivateLicense(LicenseKey As String)
            Throw New UnauthorizedAccessException("Licence key refused; the viewer runs unlicensed.")
        End Sub
    End Class

    Public Class Document
        Public ReadOnly Property FileName As String
        Public ReadOnly Property PageCount As Integer
        Friend ReadOnly Frames As New List(Of Image)

        Friend Sub New(FileName As String)
            Me.FileName = FileName
            Dim data As Byte() = File.ReadAllBytes(FileName)
            Select Case Path.GetExtension(FileName).ToLowerInvariant
                Case ".bmp", ".jpg", ".jpeg", ".png", ".gif", ".tif", ".tiff", ".mtiff", ".wmf", ".emf"
                    Using img As Image = Image.FromStream(New MemoryStream(data))
                        Dim count As Integer = 1
                        Try
                            count = img.GetFrameCount(FrameDimension.Page)
                        Catch ex As Exception
                        End Try
                        For i As Integer = 0 To count - 1
                            If count > 1 Then img.SelectActiveFrame(FrameDimension.Page, i)
                            Frames.Add(New Bitmap(img))
                        Next
                    End Using
                    PageCount = Frames.Count
                Case ".pdf"
                    Dim text As String = System.Text.Encoding.ASCII.GetString(data)
                    If Not text.StartsWith("%PDF") Then Throw New InvalidDataException("Not a PDF document: " & FileName)
                    PageCount = Math.Max(1, Regex.Matches(text, "/Type\s*/Page(?![A-Za-z])").Count)
                Case Else
                    PageCount = 1
            End Select
        End Sub
    End Class

End Namespace

Namespace Gnostice.Documents.Controls.WinForms

    Public Enum ZoomMode
        None
        ActualSize
        FitWidth
        FitHeight
        FitToPage
        FitPage
        BestFit
    End Enum
    Public Enum ScrollMode
        ContinuousPageScroll
        SinglePageScroll
        Continuous = ContinuousPageScroll
    End Enum
    Public Enum ScrollBarVisibility
        AsRequired
        Always
        Never
    End Enum
    Public Enum Visibility
        AsRequired
        Always
        Never
    End Enum
    Public Enum RotationAngle
        Rotate0
        Rotate90
        Rotate180
        Rotate270
    End Enum

    Public Class ScrollBarSettings
        Public Property LargeChange As Integer
        Public Property SmallChange As Integer
        Public Property Value As Integer
        Public Property Visibility As ScrollBarVisibility
    End Class

    Public Class Preferences
        Public Property FormatterSettings As Gnostice.Documents.FormatterSettings
        Public Property KeyNavigation As Boolean
        Public Property RenderingSettings As Gnostice.Graphics.RenderingSettings
        Public Property Units As Gnostice.Graphics.MeasurementUnit
    End Class

    Public Class PageLayout
        Private ReadOnly Owner As Control
        Private _ScrollMode As ScrollMode = ScrollMode.Continuous
        Friend Sub New(Owner As Control)
            Me.Owner = Owner
        End Sub
        Public Property ScrollMode As ScrollMode
            Get
                Return _ScrollMode
            End Get
            Set(value As ScrollMode)
                _ScrollMode = value
                Owner.Invalidate(True)
            End Set
        End Property
    End Class

    Public Class Zoom
        Private ReadOnly Owner As Control
        Private _ZoomMode As ZoomMode = ZoomMode.FitPage
        Private _ZoomPercent As Double = 100
        Friend Sub New(Owner As Control)
            Me.Owner = Owner
        End Sub
        Public Property ZoomMode As ZoomMode
            Get
                Return _ZoomMode
            End Get
            Set(value As ZoomMode)
                _ZoomMode = value
                Owner.Invalidate(True)
            End Set
        End Property
        Public Property ZoomPercent As Double
            Get
                Return _ZoomPercent
            End Get
            Set(value As Double)
                _ZoomPercent = value
                Owner.Invalidate(True)
            End Set
        End Property
    End Class

    ''' <summary>The left pane: a TabControl with a Pages tab that lists the pages.</summary>
    Public Class NavigationPane
        Inherits Panel

        Public Property ActivePage As TabPage
        Public Property Visibility As Visibility
        Friend ReadOnly PagesList As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Private _WidthPercentage As Integer = 20

        Public Sub New()
            Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
            Dim pages As New TabPage("Pages")
            pages.Controls.Add(PagesList)
            tabs.TabPages.Add(pages)
            Controls.Add(tabs)
            Dock = DockStyle.Left
        End Sub

        ''' <summary>The pane's width as a share of the viewer's width.</summary>
        Public Property WidthPercentage As Integer
            Get
                Return _WidthPercentage
            End Get
            Set(value As Integer)
                _WidthPercentage = value
                If Parent IsNot Nothing Then Width = Parent.Width * value \ 100
            End Set
        End Property
    End Class

    Public Class DocumentViewer
        Inherits UserControl

        Public Event PageChanged As EventHandler

        Public ReadOnly Property NavigationPane As New NavigationPane
        Public ReadOnly Property HScrollBar As New ScrollBarSettings
        Public ReadOnly Property VScrollBar As New ScrollBarSettings
        Public ReadOnly Property Preferences As New Preferences
        Public ReadOnly Property Zoom As Zoom
        Public ReadOnly Property ActiveDocument As Document
        Public Property BorderWidth As Integer
        Private ReadOnly Canvas As New PictureBox With {.Dock = DockStyle.Fill}
        Private _PageLayout As PageLayout
        Private _PageRotation As RotationAngle
        Private _CurrentPage As Integer

        Public Sub New()
            Zoom = New Zoom(Me)
            _PageLayout = New PageLayout(Me)
            Controls.Add(Canvas)
            Controls.Add(NavigationPane)
            AddHandler Canvas.Paint, AddressOf PaintPage
            AddHandler NavigationPane.PagesList.SelectedIndexChanged, Sub() If NavigationPane.PagesList.SelectedIndex >= 0 Then CurrentPage = NavigationPane.PagesList.SelectedIndex + 1
        End Sub

        ''' <summary>Setting Nothing puts back the default layout, so the property is never Nothing.</summary>
        Public Property PageLayout As PageLayout
            Get
                Return _PageLayout
            End Get
            Set(value As PageLayout)
                _PageLayout = If(value, New PageLayout(Me))
            End Set
        End Property

        Public Property PageRotation As RotationAngle
            Get
                Return _PageRotation
            End Get
            Set(value As RotationAngle)
                _PageRotation = value
                Canvas.Invalidate()
            End Set
        End Property

        Public ReadOnly Property IsDocumentLoaded As Boolean
            Get
                Return ActiveDocument IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return If(IsDocumentLoaded, ActiveDocument.PageCount, 0)
            End Get
        End Property

        ''' <summary>Kept within 1 to PageCount once a document is loaded; a change raises PageChanged.</summary>
        Public Property CurrentPage As Integer
            Get
                Return _CurrentPage
            End Get
            Set(value As Integer)
                If IsDocumentLoaded Then value = Math.Max(1, Math.Min(PageCount, value))
                If value = _CurrentPage Then Exit Property
                _CurrentPage = value
                If value > 0 AndAlso value <= NavigationPane.PagesList.Items.Count Then NavigationPane.PagesList.SelectedIndex = value - 1
                Canvas.Invalidate()
                RaiseEvent PageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>A file that can't be read throws, and the document shown stays as it was.</summary>
        Public Sub LoadDocument(FileName As String, Optional Password As String = "")
            ' The Password argument is ignored in this stub, unlike Gnostice, whose LoadDocument
            ' uses it to open a password-protected document.
            Dim doc As New Document(FileName)
            _ActiveDocument = doc
            NavigationPane.PagesList.Items.Clear()
            For i As Integer = 1 To doc.PageCount
                NavigationPane.PagesList.Items.Add("Page " & i)
            Next
            _CurrentPage = 0
            CurrentPage = 1
        End Sub

        Public Sub NextPage()
            CurrentPage += 1
        End Sub

        Public Sub PreviousPage()
            CurrentPage -= 1
        End Sub

        Public Sub ZoomIn()
            Zoom.ZoomPercent = CurrentPercent() * 1.25
            Zoom.ZoomMode = ZoomMode.None
        End Sub

        Public Sub ZoomOut()
            Zoom.ZoomPercent = CurrentPercent() / 1.25
            Zoom.ZoomMode = ZoomMode.None
        End Sub

        ''' <summary>PageRange "" rotates every page, as the viewer shows one rotation for all.</summary>
        Public Sub RotatePagesClockwise90(PageRange As String)
            PageRotation = CType((PageRotation + 1) Mod 4, RotationAngle)
        End Sub

        Public Sub RotatePagesAntiClockwise90(PageRange As String)
            PageRotation = CType((PageRotation + 3) Mod 4, RotationAngle)
        End Sub

        ''' <summary>A blank A4 sheet at 72 dpi, for pages that aren't images.</summary>
        Private Shared ReadOnly Sheet As New Size(595, 842)

        ''' <summary>The size of a page as shown before zoom, without drawing it.</summary>
        Private Function PageSize(Number As Integer) As Size
            Dim size As Size = If(ActiveDocument.Frames.Count >= Number, ActiveDocument.Frames(Number - 1).Size, Sheet)
            Return If(PageRotation Mod 2 = 1, New Size(size.Height, size.Width), size)
        End Function

        ''' <summary>The page as shown before zoom: the image frame, or a blank A4 sheet with its number.</summary>
        Private Function PageImage(Number As Integer) As Image
            Dim page As Image
            If ActiveDocument.Frames.Count >= Number Then
                page = New Bitmap(ActiveDocument.Frames(Number - 1))
            Else
                page = New Bitmap(Sheet.Width, Sheet.Height)
                Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(page)
                    g.Clear(Color.White)
                    g.DrawString("Page " & Number & " / " & PageCount, Font, Brushes.Black, 20, 20)
                End Using
            End If
            page.RotateFlip(CType(PageRotation, RotateFlipType))
            Return page
        End Function

        ''' <summary>The scale at which the page shows now, in percent.</summary>
        Private Function CurrentPercent() As Double
            If Not IsDocumentLoaded Then Return Zoom.ZoomPercent
            Dim page As Size = PageSize(CurrentPage)
            Dim w As Double = Math.Max(1, Canvas.Width - 2 * BorderWidth) / page.Width
            Dim h As Double = Math.Max(1, Canvas.Height - 2 * BorderWidth) / page.Height
            Select Case Zoom.ZoomMode
                Case ZoomMode.ActualSize : Return 100
                Case ZoomMode.FitWidth : Return w * 100
                Case ZoomMode.FitHeight : Return h * 100
                Case ZoomMode.FitToPage, ZoomMode.FitPage, ZoomMode.BestFit : Return Math.Min(w, h) * 100
                Case Else : Return Zoom.ZoomPercent
            End Select
        End Function

        Private Sub PaintPage(sender As Object, e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            If Not IsDocumentLoaded OrElse CurrentPage < 1 Then Exit Sub
            Dim scale As Double = CurrentPercent() / 100
            Dim y As Single = BorderWidth
            ' In continuous scrolling the pages that follow are shown below the current one.
            For number As Integer = CurrentPage To If(PageLayout.ScrollMode = ScrollMode.SinglePageScroll, CurrentPage, PageCount)
                If y > Canvas.Height Then Exit For
                Using page As Image = PageImage(number)
                    e.Graphics.DrawImage(page, BorderWidth, y, CSng(page.Width * scale), CSng(page.Height * scale))
                    y += CSng(page.Height * scale) + BorderWidth
                End Using
            Next
        End Sub

    End Class

End Namespace
