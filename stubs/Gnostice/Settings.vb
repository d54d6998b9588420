' Stand-in for the Gnostice document viewer (commercial, not served): the settings types and
' enumerations that the main form's designer sets. They only keep what they are given.
Namespace Gnostice.DOM
    Public Enum FormattingMode
        Xls
        Xlsx
    End Enum
End Namespace

Namespace Gnostice.Graphics
    Public Enum Orientation
        Portrait
        Landscape
    End Enum
    Public Enum CompositingMode
        SourceOver
        SourceCopy
    End Enum
    Public Enum CompositingQuality
        [Default]
        HighSpeed
        HighQuality
    End Enum
    Public Enum InterpolationMode
        [Default]
        HighQualityBicubic
    End Enum
    Public Enum PixelOffsetMode
        [Default]
        HighQuality
    End Enum
    Public Enum SmoothingMode
        [Default]
        AntiAlias
    End Enum
    Public Enum ResolutionMode
        ByDpi
    End Enum
    Public Enum TextRenderingHint
        SystemDefault
    End Enum
    Public Enum MeasurementUnit
        Inch
        Millimeter
    End Enum

    Public Class RenderingSettings
        Public Property Image As ImageRenderingSettings
        Public Property LineArt As LineArtRenderingSettings
        Public Property Resolution As ResolutionSettings
        Public Property Text As TextRenderingSettings
    End Class
    Public Class ImageRenderingSettings
        Public Property CompositingMode As CompositingMode
        Public Property CompositingQuality As CompositingQuality
        Public Property InterpolationMode As InterpolationMode
        Public Property PixelOffsetMode As PixelOffsetMode
    End Class
    Public Class LineArtRenderingSettings
        Public Property SmoothingMode As SmoothingMode
    End Class
    Public Class ResolutionSettings
        Public Property DpiX As Single
        Public Property DpiY As Single
        Public Property ResolutionMode As ResolutionMode
    End Class
    Public Class TextRenderingSettings
        Public Property TextContrast As Integer
        Public Property TextRenderingHint As TextRenderingHint
    End Class
End Namespace

Namespace Gnostice.Documents
    Public Enum PageSize
        A4
        Letter
    End Enum

    Public Class FormatterSettings
        Public Property SpreadSheet As Spreadsheet.SpreadSheetFormatterSettings
        Public Property TXT As TXTFormatterSettings
    End Class
    Public Class TXTFormatterSettings
        Public Property Font As Font
        Public Property PageSettings As PageSettings
    End Class
    Public Class PageSettings
        Public Property Height As Single
        Public Property Width As Single
        Public Property Margin As Margins
        Public Property Orientation As Gnostice.Graphics.Orientation
        Public Property PageSize As PageSize
    End Class
    Public Class Margins
        Public Property Bottom As Single
        Public Property Footer As Single
        Public Property Header As Single
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
    End Class
End Namespace

Namespace Gnostice.Documents.Spreadsheet
    Public Enum LayoutDirection
        OverThenDown
        DownThenOver
    End Enum
    Public Class SpreadSheetFormatterSettings
        Public Property FormattingMode As Gnostice.DOM.FormattingMode
        Public Property PageOrder As LayoutDirection
        Public Property PageSettings As Gnostice.Documents.PageSettings
        Public Property ShowGridlines As SheetOptions
        Public Property ShowHeadings As SheetOptions
    End Class
    Public Class SheetOptions
        Public Property Print As Boolean
        Public Property View As Boolean
    End Class
End Namespace
