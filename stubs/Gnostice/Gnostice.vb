' Stand-in for the Gnostice Documents library (a document renderer, served by no registry).
' It holds only the types and members that Form1.InitializeComponent sets on DocumentViewer2,
' and Framework.ActivateLicense, which refuses every key. The viewer shows nothing.

Namespace Gnostice.Documents
    Public Class Framework
        ' No key is valid for this stand-in: the program runs on unlicensed.
        Public Shared Function ActivateLicense(LicenseKey As String) As Boolean
            Return False
        End Function
    End Class

    ''' <summary>
    ''' Only A4 is declared; the library's PageSize enumeration has further formats, so settings
    ''' that name them do not compile against this stub.
    ''' </summary>
    Public Enum PageSize
        A4
    End Enum

    Public Class Margins
        Public Property Bottom As Single
        Public Property Footer As Single
        Public Property Header As Single
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
    End Class

    Public Class PageSettings
        Public Property Height As Single
        Public Property Width As Single
        Public Property Margin As Margins
        Public Property Orientation As Gnostice.Graphics.Orientation
        Public Property PageSize As PageSize
    End Class

    Public Class TXTFormatterSettings
        Public Property Font As System.Drawing.Font
        Public Property PageSettings As PageSettings
    End Class

    Public Class FormatterSettings
        Public Property SpreadSheet As Spreadsheet.SpreadSheetFormatterSettings
        Public Property TXT As TXTFormatterSettings
    End Class
End Namespace

Namespace Gnostice.Documents.Spreadsheet
    Public Enum LayoutDirection
        LeftToRightThenDown
    End Enum

    Public Class SheetOptions
        Public Property Print As Boolean
        Public Property View As Boolean
    End Class

    Public Class SpreadSheetFormatterSettings
        Public Property FormattingMode As Gnostice.DOM.FormattingMode
        Public Property PageOrder As LayoutDirection
        Public Property PageSettings As Gnostice.Documents.PageSettings
        Public Property ShowGridlines As SheetOptions
        Public Property ShowHeadings As SheetOptions
    End Class
End Namespace

Namespace Gnostice.DOM
    Public Enum CursorPreferences
        Browse
        DocumentViewer
    End Enum

    Public Enum FormattingMode
        DesignOrientedModel
    End Enum
End Namespace

Namespace Gnostice.Graphics
    ''' <summary>
    ''' Only Portrait is declared, while the library also offers Landscape; the other single-member
    ''' enums here are cut down in the same way.
    ''' </summary>
    Public Enum Orientation
        Portrait
    End Enum
    Public Enum CompositingMode
        SourceOver
    End Enum
    Public Enum CompositingQuality
        [Default]
    End Enum
    Public Enum InterpolationMode
        NearestNeighbor
    End Enum
    Public Enum PixelOffsetMode
        HighQuality
    End Enum
    Public Enum SmoothingMode
        AntiAlias
    End Enum
    Public Enum ResolutionMode
        Fixed
    End Enum
    Public Enum TextRenderingHint
        AntiAlias
    End Enum
    Public Enum MeasurementUnit
        Points
    End Enum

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

    Public Class RenderingSettings
        Public Property Image As ImageRenderingSettings
        Public Property LineArt As LineArtRenderingSettings
        Public Property Resolution As ResolutionSettings
        Public Property Text As TextRenderingSettings
    End Class
End Namespace

Namespace Gnostice.Documents.Controls.WinForms
    Public Enum ScrollBarVisibility
        AsRequired
    End Enum
    Public Enum Visibility
        Show
    End Enum
    Public Enum RotationAngle
        Clockwise0
    End Enum
    Public Enum ZoomMode
        ActualSize
    End Enum

    Public Class ScrollBarSettings
        Public Property LargeChange As Integer
        Public Property SmallChange As Integer
        Public Property Value As Integer
        Public Property Visibility As ScrollBarVisibility
    End Class

    Public Class NavigationPaneSettings
        Public Property ActivePage As Object
        Public Property Location As System.Drawing.Point
        Public Property Name As String
        Public Property TabIndex As Integer
        Public Property Visibility As Visibility
        Public Property WidthPercentage As Integer
    End Class

    Public Class ViewerPreferences
        Public Property Cursor As Gnostice.DOM.CursorPreferences
        Public Property FormatterSettings As Gnostice.Documents.FormatterSettings
        Public Property KeyNavigation As Boolean
        Public Property RenderingSettings As Gnostice.Graphics.RenderingSettings
        Public Property Units As Gnostice.Graphics.MeasurementUnit
    End Class

    Public Class ZoomSettings
        Public Property ZoomMode As ZoomMode
        Public Property ZoomPercent As Double
    End Class

    ' A plain control that shows nothing; the form keeps it hidden.
    Public Class DocumentViewer
        Inherits System.Windows.Forms.Control

        Public Property BorderWidth As Integer
        Public Property CurrentPage As Integer
        Public Property MouseMode As Gnostice.DOM.CursorPreferences
        Public Property PageLayout As Object
        Public Property PageRotation As RotationAngle
        Public ReadOnly Property HScrollBar As New ScrollBarSettings
        Public ReadOnly Property VScrollBar As New ScrollBarSettings
        Public ReadOnly Property NavigationPane As New NavigationPaneSettings
        Public ReadOnly Property Preferences As New ViewerPreferences
        Public ReadOnly Property Zoom As New ZoomSettings
    End Class
End Namespace
