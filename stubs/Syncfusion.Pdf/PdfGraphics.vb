' Stand-in for Syncfusion's PDF library (Syncfusion.Pdf.Graphics), written from the program's own
' calls and handing the work on to PDFsharp. It is not the vendor's code.
Imports System.Drawing
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

Namespace Syncfusion.Pdf.Graphics

    Public Class PdfColor
        Friend ReadOnly X As XColor
        Public Sub New(r As Integer, g As Integer, b As Integer)
            X = XColor.FromArgb(r, g, b)
        End Sub
    End Class

    Public MustInherit Class PdfBrush
        Friend X As XBrush
    End Class

    Public Class PdfSolidBrush
        Inherits PdfBrush
        Public Sub New(color As PdfColor)
            X = New XSolidBrush(color.X)
        End Sub
    End Class

    ''' <summary>
    ''' Only Black and White are defined here, while Syncfusion's PdfBrushes has a brush for each
    ''' named colour.
    ''' </summary>
    Public NotInheritable Class PdfBrushes
        Public Shared ReadOnly Property Black As PdfBrush = New PdfSolidBrush(New PdfColor(0, 0, 0))
        Public Shared ReadOnly Property White As PdfBrush = New PdfSolidBrush(New PdfColor(255, 255, 255))
    End Class

    Public Class PdfPen
        Friend ReadOnly X As XPen
        Public Sub New(color As PdfColor, width As Single)
            X = New XPen(color.X, width)
        End Sub
    End Class

    ''' <summary>
    ''' Only three families are defined here, while Syncfusion's enum also has Symbol and
    ''' ZapfDingbats.
    ''' </summary>
    Public Enum PdfFontFamily
        Helvetica
        Courier
        TimesRoman
    End Enum

    ''' <summary>
    ''' Syncfusion's Italic (2) and Strikeout (8) flags are not defined here, so neither style can
    ''' be requested.
    ''' </summary>
    <Flags>
    Public Enum PdfFontStyle
        Regular = 0
        Bold = 1
        Underline = 4
    End Enum

    Public MustInherit Class PdfFont
        Friend X As XFont
        Private Shared measurer As XGraphics

        Shared Sub New()
            ' PDFsharp finds no fonts under Mono by itself: serve Debian's DejaVu files.
            If Directory.Exists(DejaVuResolver.Dir) Then GlobalFontSettings.FontResolver = New DejaVuResolver
        End Sub

        Friend Shared Function Measure(text As String, font As XFont) As Double
            If measurer Is Nothing Then measurer = XGraphics.CreateMeasureContext(New XSize(2000, 2000), XGraphicsUnit.Point, XPageDirection.Downwards)
            Return measurer.MeasureString(text, font).Width
        End Function

        Public Function MeasureString(text As String) As SizeF
            Return New SizeF(Measure(text, X), X.GetHeight())
        End Function
    End Class

    Public Class PdfStandardFont
        Inherits PdfFont

        Public Sub New(family As PdfFontFamily, size As Single)
            Me.New(family, size, PdfFontStyle.Regular)
        End Sub

        ''' <summary>
        ''' Helvetica becomes Arial here, with Times New Roman and Courier New for the other two
        ''' families, all as PDFsharp fonts. Syncfusion writes the PDF standard Helvetica,
        ''' Times-Roman and Courier fonts instead.
        ''' </summary>
        Public Sub New(family As PdfFontFamily, size As Single, style As PdfFontStyle)
            Dim name = "Arial"
            If family = PdfFontFamily.TimesRoman Then name = "Times New Roman"
            If family = PdfFontFamily.Courier Then name = "Courier New"
            Dim st = XFontStyleEx.Regular
            If (style And PdfFontStyle.Bold) <> 0 Then st = st Or XFontStyleEx.Bold
            If (style And PdfFontStyle.Underline) <> 0 Then st = st Or XFontStyleEx.Underline
            X = New XFont(name, size, st)
        End Sub
    End Class

    ''' <summary>Arial, Times New Roman and Courier New as DejaVu Sans, Serif and Sans Mono.</summary>
    Friend Class DejaVuResolver
        Implements IFontResolver
        Friend Const Dir = "/usr/share/fonts/truetype/dejavu/"

        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Dim face = "DejaVuSans"
            If familyName.StartsWith("Times") Then face = "DejaVuSerif"
            If familyName.StartsWith("Courier") Then face = "DejaVuSansMono"
            Return New FontResolverInfo(face & If(isBold, "-Bold", ""))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(Dir & faceName & ".ttf")
        End Function
    End Class

    ''' <summary>
    ''' Syncfusion's Justify member is not defined here.
    ''' </summary>
    Public Enum PdfTextAlignment
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' Syncfusion's Bottom member is not defined here.
    ''' </summary>
    Public Enum PdfVerticalAlignment
        Top
        Middle
    End Enum

    Public Class PdfStringFormat
        Public Alignment As PdfTextAlignment
        Public LineAlignment As PdfVerticalAlignment

        Public Sub New()
        End Sub

        Public Sub New(alignment As PdfTextAlignment, lineAlignment As PdfVerticalAlignment)
            Me.Alignment = alignment
            Me.LineAlignment = lineAlignment
        End Sub
    End Class

    Public MustInherit Class PdfImage
        Friend X As XImage
    End Class

    ''' <summary>A System.Drawing image (picture, captured chart) handed to PDFsharp as PNG.</summary>
    Public Class PdfBitmap
        Inherits PdfImage
        Public Sub New(image As Image)
            Dim ms As New MemoryStream
            image.Save(ms, Imaging.ImageFormat.Png)
            ms.Position = 0
            X = XImage.FromStream(ms)
        End Sub
    End Class

    ''' <summary>Where an element was drawn: the next one is placed below Bounds.</summary>
    Public Class PdfLayoutResult
        Public ReadOnly Property Page As PdfPage
        Public ReadOnly Property Bounds As RectangleF
        Friend Sub New(p As PdfPage, b As RectangleF)
            Page = p
            Bounds = b
        End Sub
    End Class

    Public Class PdfTextElement
        Private ReadOnly text As String
        Public Font As PdfFont
        Public Brush As PdfBrush
        Public StringFormat As PdfStringFormat

        Public Sub New(text As String)
            Me.text = text
        End Sub

        Public Sub New(text As String, font As PdfFont)
            Me.text = text
            Me.Font = font
        End Sub

        ''' <summary>Wraps at the right margin; no bottom limit.</summary>
        Public Function Draw(page As PdfPage, location As PointF) As PdfLayoutResult
            ' The result's Page is always the page passed in, and lines below the bottom edge are
            ' drawn off the page. Syncfusion's default layout carries overflowing text onto new
            ' pages and returns the last page.
            Return Draw(page, New RectangleF(location.X, location.Y, page.Graphics.ClientSize.Width - location.X, 0))
        End Function

        ''' <summary>Wraps within the width, aligns within the rectangle, drops lines below it.</summary>
        Public Function Draw(page As PdfPage, bounds As RectangleF) As PdfLayoutResult
            Return New PdfLayoutResult(page, page.Graphics.DrawText(text, Font, Brush, StringFormat, bounds))
        End Function
    End Class

    Public Class PdfGraphics
        Friend ReadOnly X As XGraphics
        Private ReadOnly pg As PdfPage

        Friend Sub New(page As PdfPage)
            pg = page
            X = XGraphics.FromPdfPage(page.X)
            X.TranslateTransform(page.Left, page.Top)
        End Sub

        ''' <summary>The page less its margins.</summary>
        Public ReadOnly Property ClientSize As SizeF
            Get
                Return pg.Client
            End Get
        End Property

        Public Sub DrawRectangle(pen As PdfPen, brush As PdfBrush, rect As RectangleF)
            X.DrawRectangle(pen.X, brush.X, rect.X, rect.Y, rect.Width, rect.Height)
        End Sub

        Public Sub DrawRectangle(brush As PdfBrush, rect As RectangleF)
            X.DrawRectangle(brush.X, rect.X, rect.Y, rect.Width, rect.Height)
        End Sub

        Public Sub DrawLine(pen As PdfPen, p1 As PointF, p2 As PointF)
            X.DrawLine(pen.X, p1.X, p1.Y, p2.X, p2.Y)
        End Sub

        Public Sub DrawImage(image As PdfImage, rect As RectangleF)
            X.DrawImage(image.X, rect.X, rect.Y, rect.Width, rect.Height)
        End Sub

        Public Sub DrawString(s As String, font As PdfFont, brush As PdfBrush, point As PointF)
            DrawText(s, font, brush, Nothing, New RectangleF(point, New SizeF(0, 0)))
        End Sub

        ''' <summary>Splits at line breaks and wraps words to the width (0: no wrapping).</summary>
        Friend Shared Function Lines(text As String, font As XFont, width As Single) As List(Of String)
            Dim res As New List(Of String)
            For Each para In If(text, "").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                Dim words = para.Split(" "c)
                Dim line = words(0)
                For Each word In words.Skip(1)
                    Dim tried = line & " " & word
                    If line.Trim() <> "" AndAlso width > 0 AndAlso PdfFont.Measure(tried, font) > width Then
                        res.Add(line)
                        line = word
                    Else
                        line = tried
                    End If
                Next
                res.Add(line)
            Next
            Return res
        End Function

        ''' <summary>
        ''' Draws text in rect (Height 0: no limit) with the format's alignment; returns the area
        ''' the lines took.
        ''' </summary>
        Friend Function DrawText(text As String, font As PdfFont, brush As PdfBrush, format As PdfStringFormat, rect As RectangleF) As RectangleF
            If font Is Nothing Then font = New PdfStandardFont(PdfFontFamily.Helvetica, 8)
            If brush Is Nothing Then brush = PdfBrushes.Black
            If format Is Nothing Then format = New PdfStringFormat
            Dim ls = Lines(text, font.X, rect.Width)
            Dim lh = font.X.GetHeight()
            If rect.Height > 0 Then
                Dim fit = Math.Max(1, Int(rect.Height / lh + 0.01))
                If ls.Count > fit Then ls.RemoveRange(fit, ls.Count - fit)
            End If
            Dim top = rect.Y
            If format.LineAlignment = PdfVerticalAlignment.Middle AndAlso rect.Height > 0 Then top += (rect.Height - ls.Count * lh) / 2
            Dim widest As Double = 0
            For i = 0 To ls.Count - 1
                Dim w = PdfFont.Measure(ls(i), font.X)
                widest = Math.Max(widest, w)
                Dim left = rect.X
                If format.Alignment = PdfTextAlignment.Center Then left += (rect.Width - w) / 2
                If format.Alignment = PdfTextAlignment.Right Then left += rect.Width - w
                If ls(i) <> "" Then X.DrawString(ls(i), font.X, brush.X, left, top + i * lh, XStringFormats.TopLeft)
            Next
            Return New RectangleF(rect.X, top, If(rect.Width > 0, rect.Width, widest), ls.Count * lh)
        End Function
    End Class

End Namespace
