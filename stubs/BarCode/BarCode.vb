' Stand-in for the Aspose.BarCode control: the members its designer sets; the image is drawn by ZXing.Net as Code 128.
Namespace Aspose.BarCode
    Public Enum AustraliaPostFormatControlCode
        [Default]
    End Enum
    Public Enum BorderDashStyle
        Solid
    End Enum
    Public Enum CodabarSymbol
        [Default]
    End Enum
    Public Enum Code128CodeSet
        [Default]
    End Enum
    Public Enum CodeLocation
        [Default]
    End Enum
    Public Enum DataMatrixEncodeMode
        [Default]
    End Enum
    Public Enum ImageQualityMode
        [Default]
    End Enum
    Public Enum ITF14BorderType
        [Default]
    End Enum
    Public Enum Pdf417CompactionMode
        [Default]
    End Enum
    Public Enum Pdf417ErrorLevel
        Level0
    End Enum
    Public Enum QREncodeMode
        [Default]
    End Enum
    Public Enum QRErrorLevel
        [Default]
    End Enum
    Public Enum ResolutionMode
        [Default]
    End Enum
    Public Enum Symbology
        Code128
    End Enum

    Public Class Caption
        Public Property Text As String

        ''' <summary>
        ''' Only the text is kept; visible, alignment, space, color and font are dropped in this
        ''' stub, whereas Aspose's Caption keeps them for drawing.
        ''' </summary>
        Public Sub New(text As String, visible As Boolean, alignment As StringAlignment, space As Single, color As Color, font As Font)
            Me.Text = text
        End Sub
    End Class

    Public Class MarginsF
        ''' <summary>
        ''' Every argument is ignored and nothing is stored, unlike Aspose's MarginsF, which keeps
        ''' the four margins.
        ''' </summary>
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
        End Sub
    End Class

    Public Class Resolution
        Public Sub New(horizontal As Single, vertical As Single, mode As ResolutionMode)
        End Sub
    End Class
End Namespace

Namespace Aspose.BarCode.Windows.Forms
    Public Class BarCodeControl
        Inherits Control

        Private _CodeText As String = ""

        Public Property AspectRatio As Single
        Public Property AustraliaPostFormatControlCode As AustraliaPostFormatControlCode
        Public Property AztectErrorLevel As Integer
        Public Property BarHeight As Single
        Public Property BorderColor As Color
        Public Property BorderDashStyle As BorderDashStyle
        Public Property BorderVisible As Boolean
        Public Property BorderWidth As Single
        Public Property CaptionAbove As Caption
        Public Property CaptionBelow As Caption
        Public Property CodabarStartSymbol As CodabarSymbol
        Public Property CodabarStopSymbol As CodabarSymbol
        Public Property Code128CodeSet As Code128CodeSet
        Public Property CodeLocation As CodeLocation
        Public Property CodeTextAlignment As StringAlignment
        Public Property CodeTextColor As Color
        Public Property CodeTextFont As Font
        Public Property CodeTextSpace As Single
        Public Property Columns As Integer
        Public Property DataMatrixEncodeMode As DataMatrixEncodeMode
        Public Property EnableChecksum As Boolean
        Public Property EnableEscape As Boolean
        Public Property GraphicsUnit As GraphicsUnit
        Public Property ImageHeight As Single
        Public Property ImageQuality As ImageQualityMode
        Public Property ImageWidth As Single
        Public Property ITF14BorderType As ITF14BorderType
        Public Property MacroPdf417FileID As Integer
        Public Property MacroPdf417LastSegment As Boolean
        Public Property MacroPdf417SegmentID As Integer
        Public Property Margins As MarginsF
        Public Property Pdf417CompactionMode As Pdf417CompactionMode
        Public Property Pdf417ErrorLevel As Pdf417ErrorLevel
        Public Property Pdf417Truncate As Boolean
        Public Property PlanetShortBarHeight As Single
        Public Property PostnetShortBarHeight As Single
        Public Property PrinterName As String
        Public Property QREncodeMode As QREncodeMode
        Public Property QRErrorLevel As QRErrorLevel
        Public Property Resolution As Resolution
        Public Property RotationAngleF As Single
        Public Property Rows As Integer
        Public Property SupplementData As String
        Public Property SupplementSpace As Single
        Public Property SymbologyType As Symbology
        Public Property TextRenderingHint As System.Drawing.Text.TextRenderingHint
        Public Property WideNarrowRatio As Single
        Public Property xDimension As Single
        Public Property yDimension As Single

        ' The control takes the width of its barcode (1 pixel per bar, the text below) so that all of it shows.
        Public Property CodeText As String
            Get
                Return _CodeText
            End Get
            Set(value As String)
                _CodeText = value
                Using image = Draw(0, Height)
                    If image IsNot Nothing Then Width = image.Width
                End Using
                Invalidate()
            End Set
        End Property

        ' A new Code 128 image of CodeText (Nothing when there is no text to encode).
        Public ReadOnly Property BarCodeImage As Image
            Get
                Return Draw(300, 100)
            End Get
        End Property

        Private Function Draw(width As Integer, height As Integer) As Bitmap
            If String.IsNullOrEmpty(_CodeText) Then Return Nothing
            ' The image is always Code 128 from ZXing.Net, whatever SymbologyType and the other
            ' properties say, while Aspose draws the symbology and options set on the control.
            Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.CODE_128}
            writer.Options.Width = width
            writer.Options.Height = height
            Return writer.Write(_CodeText)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using image = Draw(0, ClientSize.Height)
                If image IsNot Nothing Then e.Graphics.DrawImageUnscaled(image, 0, 0)
            End Using
        End Sub
    End Class
End Namespace
