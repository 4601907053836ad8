' Stand-in for ComponentOne's C1Pdf (C1.C1Pdf): draws text, lines and rectangles on A4 pages in
' points from the top left corner; Save writes a real PDF through PDFsharp, with Debian's DejaVu
' fonts standing in for every font family.
Imports System.IO
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace C1.C1Pdf

    Public Class C1PdfDocument
        Inherits Component

        Private ReadOnly mDoc As New PdfDocument
        Private mSeite As PdfPage
        Private mGfx As XGraphics
        Private mLandscape As Boolean

        Public Sub New()
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New DejaVuSchriften
            NeueSeite()
        End Sub

        ''' <summary>Turns the current page (while nothing is drawn on it) and all later ones.</summary>
        Public Property Landscape As Boolean
            Get
                Return mLandscape
            End Get
            Set(ByVal value As Boolean)
                mLandscape = value
                If mGfx Is Nothing Then mSeite.Orientation = If(value, PageOrientation.Landscape, PageOrientation.Portrait)
            End Set
        End Property

        Public ReadOnly Property PageRectangle As RectangleF
            Get
                Return New RectangleF(0, 0, CSng(mSeite.Width.Point), CSng(mSeite.Height.Point))
            End Get
        End Property

        Public Sub NewPage()
            NeueSeite()
        End Sub

        Private Sub NeueSeite()
            If mGfx IsNot Nothing Then mGfx.Dispose()
            mGfx = Nothing
            mSeite = mDoc.AddPage()
            mSeite.Size = PageSize.A4
            mSeite.Orientation = If(mLandscape, PageOrientation.Landscape, PageOrientation.Portrait)
        End Sub

        Private Function Gfx() As XGraphics
            If mGfx Is Nothing Then mGfx = XGraphics.FromPdfPage(mSeite)
            Return mGfx
        End Function

        Public Sub DrawString(ByVal text As String, ByVal font As Font, ByVal brush As Brush, ByVal rc As RectangleF, Optional ByVal sf As StringFormat = Nothing)
            If String.IsNullOrEmpty(text) Then Exit Sub
            ' Only Bold is taken from the font, so italic, underline and strikeout are lost in
            ' this stub; C1Pdf draws those styles too.
            Dim stil As XFontStyleEx = If(font.Bold, XFontStyleEx.Bold, XFontStyleEx.Regular)
            Dim xf As New XFont(font.Name, font.SizeInPoints, stil)
            Dim farbe As Color = If(TypeOf brush Is SolidBrush, DirectCast(brush, SolidBrush).Color, Color.Black)
            Dim format As XStringFormat = XStringFormats.TopLeft
            If sf IsNot Nothing AndAlso sf.Alignment = StringAlignment.Far Then format = XStringFormats.TopRight
            If sf IsNot Nothing AndAlso sf.Alignment = StringAlignment.Center Then format = XStringFormats.TopCenter
            ' Text is split only at line breaks and each piece is drawn as one row, with no
            ' wrapping at the rectangle's width; C1Pdf wraps the text inside rc.
            Dim zeilen() As String = text.Replace(vbCrLf, vbLf).Split(ControlChars.Lf, ControlChars.Cr)
            Dim y As Double = rc.Y
            For Each zeile As String In zeilen
                Gfx().DrawString(zeile, xf, New XSolidBrush(XColor.FromArgb(farbe.ToArgb())), New XRect(rc.X, y, rc.Width, xf.GetHeight()), format)
                y += xf.GetHeight()
            Next
        End Sub

        Public Sub DrawLine(ByVal pen As Pen, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            Gfx().DrawLine(New XPen(XColor.FromArgb(pen.Color.ToArgb()), pen.Width), x1, y1, x2, y2)
        End Sub

        Public Sub DrawRectangle(ByVal pen As Pen, ByVal rc As RectangleF)
            Gfx().DrawRectangle(New XPen(XColor.FromArgb(pen.Color.ToArgb()), pen.Width), rc.X, rc.Y, rc.Width, rc.Height)
        End Sub

        Public Sub Save(ByVal fileName As String)
            If mGfx IsNot Nothing Then mGfx.Dispose()
            mGfx = Nothing
            mDoc.Save(fileName)
        End Sub
    End Class

    ''' <summary>Any family is drawn with DejaVu Sans (bold: DejaVu Sans Bold).</summary>
    Friend Class DejaVuSchriften
        Implements IFontResolver

        Private Const Ordner As String = "/usr/share/fonts/truetype/dejavu/"

        Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(If(isBold, "DejaVuSans-Bold", "DejaVuSans"))
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(Ordner & faceName & ".ttf")
        End Function
    End Class

End Namespace
