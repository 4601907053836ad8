' Stand-in for ComponentOne's C1Preview (C1.C1Preview, C1.Win.C1Preview): a document of render
' objects (texts, tables) laid out into pages with header and footer, and a preview control that
' shows those pages through WinForms' own PrintPreviewControl.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Namespace C1.C1Preview

    Public Enum AlignHorzEnum
        Left
        Center
        Right
    End Enum

    Public Class LineDef
        Public Shared ReadOnly Property [Default] As New LineDef(Color.Black, 1)
        Public ReadOnly Property Color As Color
        Public ReadOnly Property Width As Single

        Public Sub New(ByVal color As Color, ByVal width As Single)
            Me.Color = color
            Me.Width = width
        End Sub
    End Class

    Public Class GridLines
        Public Property All As LineDef
    End Class

    Public Class Style
        Private mAlign As AlignHorzEnum
        Friend AlignSet As Boolean

        Public Property Font As Font
        Public ReadOnly Property GridLines As New GridLines

        Public Property TextAlignHorz As AlignHorzEnum
            Get
                Return mAlign
            End Get
            Set(ByVal value As AlignHorzEnum)
                mAlign = value
                AlignSet = True
            End Set
        End Property
    End Class

    Public MustInherit Class RenderObject
        Public ReadOnly Property Style As New Style
    End Class

    Public Class RenderText
        Inherits RenderObject
        Public Property Text As String = ""
    End Class

    Public Class TableCell
        Public Property Text As String = ""
    End Class

    Public Class TableCol
        ''' <summary>Inches; 0 hides the column, -1 shares the table's free width.</summary>
        Public Property Width As Double = -1
    End Class

    Public Class TableVectorGroup
        Friend ReadOnly Start, Anzahl As Integer
        Public ReadOnly Property Style As New Style

        Friend Sub New(ByVal start As Integer, ByVal count As Integer)
            Me.Start = start
            Anzahl = count
        End Sub

        Friend Function Enthaelt(ByVal index As Integer) As Boolean
            Return index >= Start AndAlso index < Start + Anzahl
        End Function
    End Class

    Public Class RenderTable
        Inherits RenderObject

        Private ReadOnly mZellen As New Dictionary(Of Long, TableCell)
        Private ReadOnly mSpalten As New Dictionary(Of Integer, TableCol)
        Private ReadOnly mColGroups As New List(Of TableVectorGroup)
        Private ReadOnly mRowGroups As New List(Of TableVectorGroup)
        Friend Zeilen As Integer
        Friend Spaltenzahl As Integer

        ''' <summary>Inches.</summary>
        Public Property Width As Double = 6

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal col As Integer) As TableCell
            Get
                Dim key As Long = CLng(row) << 16 Or col
                If Not mZellen.ContainsKey(key) Then mZellen(key) = New TableCell
                Zeilen = Math.Max(Zeilen, row + 1)
                Spaltenzahl = Math.Max(Spaltenzahl, col + 1)
                Return mZellen(key)
            End Get
        End Property

        Public ReadOnly Property Cols(ByVal index As Integer) As TableCol
            Get
                If Not mSpalten.ContainsKey(index) Then mSpalten(index) = New TableCol
                Spaltenzahl = Math.Max(Spaltenzahl, index + 1)
                Return mSpalten(index)
            End Get
        End Property

        Public ReadOnly Property ColGroups(ByVal start As Integer, ByVal count As Integer) As TableVectorGroup
            Get
                Dim g As New TableVectorGroup(start, count)
                mColGroups.Add(g)
                Return g
            End Get
        End Property

        Public ReadOnly Property RowGroups(ByVal start As Integer, ByVal count As Integer) As TableVectorGroup
            Get
                Dim g As New TableVectorGroup(start, count)
                mRowGroups.Add(g)
                Return g
            End Get
        End Property

        ''' <summary>The style of the first column group, then row group, of this cell that sets what gilt asks for.</summary>
        Private Function Gruppenstil(ByVal row As Integer, ByVal col As Integer, ByVal gilt As Func(Of Style, Boolean)) As Style
            For Each g In mColGroups
                If g.Enthaelt(col) AndAlso gilt(g.Style) Then Return g.Style
            Next
            For Each g In mRowGroups
                If g.Enthaelt(row) AndAlso gilt(g.Style) Then Return g.Style
            Next
            Return Nothing
        End Function

        Friend Function Schrift(ByVal row As Integer, ByVal col As Integer, ByVal standard As Font) As Font
            Dim st As Style = Gruppenstil(row, col, Function(x) x.Font IsNot Nothing)
            If st IsNot Nothing Then Return st.Font
            Return If(Style.Font, standard)
        End Function

        ''' <summary>A column group's alignment goes before a row group's, then the table's.</summary>
        Friend Function Ausrichtung(ByVal row As Integer, ByVal col As Integer) As AlignHorzEnum
            Dim st As Style = Gruppenstil(row, col, Function(x) x.AlignSet)
            Return If(st, Style).TextAlignHorz
        End Function

        ''' <summary>Column widths in inches: set widths as they are, the rest share what the table width leaves.</summary>
        Friend Function Spaltenbreiten() As Double()
            Dim breiten(Spaltenzahl - 1) As Double
            Dim frei As Double = Width, offen As Integer = 0
            For c As Integer = 0 To Spaltenzahl - 1
                breiten(c) = If(mSpalten.ContainsKey(c), mSpalten(c).Width, -1)
                If breiten(c) >= 0 Then frei -= breiten(c) Else offen += 1
            Next
            For c As Integer = 0 To Spaltenzahl - 1
                If breiten(c) < 0 Then breiten(c) = Math.Max(0, frei / offen)
            Next
            Return breiten
        End Function
    End Class

    Public Class RenderObjectCollection
        Inherits List(Of RenderObject)
    End Class

    Public Class RenderArea
        Public ReadOnly Property Children As New RenderObjectCollection
    End Class

    Public Class PageLayout
        Public Property PageHeader As RenderObject
        Public Property PageFooter As RenderObject
    End Class

    ''' <summary>
    ''' Lays its body out into pages: each text line and each table row is one line of the page;
    ''' header and footer repeat on every page, with [PageNo] and [PageCount] filled in.
    ''' </summary>
    Public Class C1PrintDocument
        Inherits Component

        Private ReadOnly mStandard As New Font("Tahoma", 10)
        Public Property PageLayout As New PageLayout
        Public Property Body As New RenderArea

        Public Sub Clear()
            PageLayout = New PageLayout
            Body = New RenderArea
        End Sub

        Private Class Zeile
            Public Tabelle As RenderTable
            Public Nr As Integer
            Public Text As RenderText
        End Class

        Private Function Zeilen() As List(Of Zeile)
            Dim liste As New List(Of Zeile)
            For Each o In Body.Children
                If TypeOf o Is RenderTable Then
                    Dim t = DirectCast(o, RenderTable)
                    For r As Integer = 0 To t.Zeilen - 1
                        liste.Add(New Zeile With {.Tabelle = t, .Nr = r})
                    Next
                ElseIf TypeOf o Is RenderText Then
                    liste.Add(New Zeile With {.Text = DirectCast(o, RenderText)})
                End If
            Next
            Return liste
        End Function

        ''' <summary>A PrintDocument that prints these pages.</summary>
        Public Function MakePrintDocument() As PrintDocument
            Dim pd As New PrintDocument
            Dim liste As List(Of Zeile) = Nothing
            Dim pos, seite, seiten As Integer
            AddHandler pd.BeginPrint, Sub()
                                          liste = Zeilen()
                                          pos = 0
                                          seite = 0
                                          seiten = Seitenzahl(liste, pd.DefaultPageSettings)
                                      End Sub
            AddHandler pd.PrintPage, Sub(s, e)
                                         seite += 1
                                         pos = DruckeSeite(e.Graphics, e.MarginBounds, liste, pos, seite, seiten)
                                         e.HasMorePages = pos < liste.Count
                                     End Sub
            Return pd
        End Function

        Private Function TextHoehe(ByVal o As RenderObject, ByVal g As Graphics) As Single
            If o Is Nothing OrElse Not TypeOf o Is RenderText Then Return 0
            ' A text is measured without a width limit, so in this stub it never wraps and always
            ' stays whole on one page; C1PrintDocument wraps a RenderText to the page width and
            ' can split it across pages.
            Return g.MeasureString(DirectCast(o, RenderText).Text, If(o.Style.Font, mStandard)).Height + 8
        End Function

        Private Function Seitenzahl(ByVal liste As List(Of Zeile), ByVal ps As PageSettings) As Integer
            Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
                g.PageUnit = GraphicsUnit.Display
                Dim rand As Rectangle = ps.Bounds
                rand.Inflate(-ps.Margins.Left, -ps.Margins.Top)
                Dim n As Integer = 0, pos As Integer = 0
                Do
                    n += 1
                    pos = Verteile(g, rand, liste, pos)
                Loop While pos < liste.Count
                Return n
            End Using
        End Function

        ''' <summary>The first line that no longer fits on a page that starts at pos.</summary>
        Private Function Verteile(ByVal g As Graphics, ByVal rand As Rectangle, ByVal liste As List(Of Zeile), ByVal pos As Integer) As Integer
            Dim y As Single = rand.Top + TextHoehe(PageLayout.PageHeader, g)
            Dim unten As Single = rand.Bottom - TextHoehe(PageLayout.PageFooter, g)
            Dim erste As Integer = pos
            While pos < liste.Count
                Dim h As Single = ZeilenHoehe(g, liste(pos))
                If y + h > unten AndAlso pos > erste Then Exit While
                y += h
                pos += 1
            End While
            Return pos
        End Function

        Private Function ZeilenHoehe(ByVal g As Graphics, ByVal z As Zeile) As Single
            If z.Text IsNot Nothing Then Return TextHoehe(z.Text, g)
            Return z.Tabelle.Schrift(z.Nr, 0, mStandard).GetHeight(g) + 6
        End Function

        Private Function DruckeSeite(ByVal g As Graphics, ByVal rand As Rectangle, ByVal liste As List(Of Zeile), ByVal pos As Integer, ByVal seite As Integer, ByVal seiten As Integer) As Integer
            Dim ende As Integer = Verteile(g, rand, liste, pos)
            Dim y As Single = rand.Top
            If PageLayout.PageHeader IsNot Nothing Then
                SchreibeText(g, PageLayout.PageHeader, rand.Left, y, seite, seiten)
                y += TextHoehe(PageLayout.PageHeader, g)
            End If
            If PageLayout.PageFooter IsNot Nothing Then
                SchreibeText(g, PageLayout.PageFooter, rand.Left, rand.Bottom - TextHoehe(PageLayout.PageFooter, g) + 8, seite, seiten)
            End If
            For i As Integer = pos To ende - 1
                Dim z As Zeile = liste(i)
                Dim h As Single = ZeilenHoehe(g, z)
                If z.Text IsNot Nothing Then
                    SchreibeText(g, z.Text, rand.Left, y, seite, seiten)
                Else
                    Dim t As RenderTable = z.Tabelle
                    Dim breiten() As Double = t.Spaltenbreiten()
                    Dim x As Single = rand.Left
                    For c As Integer = 0 To t.Spaltenzahl - 1
                        Dim w As Single = CSng(breiten(c) * 100)
                        If w <= 0 Then Continue For
                        Dim zelle As New RectangleF(x, y, w, h)
                        If t.Style.GridLines.All IsNot Nothing Then
                            Using p As New Pen(t.Style.GridLines.All.Color, t.Style.GridLines.All.Width)
                                g.DrawRectangle(p, zelle.X, zelle.Y, zelle.Width, zelle.Height)
                            End Using
                        End If
                        ' Cell text is drawn on one line and cut at the cell's edge, and each row
                        ' takes the height of column 0's font alone; in C1PrintDocument, table
                        ' cells wrap their text and a row grows to fit its tallest cell.
                        Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}
                        sf.Alignment = CType(Array.IndexOf(New AlignHorzEnum() {AlignHorzEnum.Left, AlignHorzEnum.Center, AlignHorzEnum.Right}, t.Ausrichtung(z.Nr, c)), StringAlignment)
                        zelle.Inflate(-3, 0)
                        g.DrawString(t.Cells(z.Nr, c).Text, t.Schrift(z.Nr, c, mStandard), Brushes.Black, zelle, sf)
                        x += w
                    Next
                End If
                y += h
            Next
            Return ende
        End Function

        Private Sub SchreibeText(ByVal g As Graphics, ByVal o As RenderObject, ByVal x As Single, ByVal y As Single, ByVal seite As Integer, ByVal seiten As Integer)
            Dim text As String = DirectCast(o, RenderText).Text
            text = Regex.Replace(text, "\[PageNo\]", CStr(seite), RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "\[PageCount\]", CStr(seiten), RegexOptions.IgnoreCase)
            g.DrawString(text, If(o.Style.Font, mStandard), Brushes.Black, x, y)
        End Sub
    End Class

End Namespace

Namespace C1.Win.C1Preview

    <Flags()> Public Enum C1PreviewActionFlags
        None = 0
    End Enum

    <Flags()> Public Enum ShowRulersFlags
        None = 0
    End Enum

    Public Class ExporterOptions
        Public ReadOnly Property ProviderName As String
        Public ReadOnly Property OptionsFormTypeName As String

        Public Sub New(ByVal providerName As String, ByVal optionsFormTypeName As String, ByVal a As Boolean, ByVal b As Boolean, ByVal c As Boolean)
            Me.ProviderName = providerName
            OptionsFormTypeName = optionsFormTypeName
        End Sub
    End Class

    Public Class ExportOptions
        Public Property Content As ExporterOptions()
    End Class

    ''' <summary>Shows the pages of a C1PrintDocument; ZoomFactor 1 is 100 %.</summary>
    Public Class C1PreviewPane
        Inherits PrintPreviewControl
        Implements ISupportInitialize

        Private mDocument As C1.C1Preview.C1PrintDocument
        Private mInit As Boolean

        Public ReadOnly Property ExportOptions As New ExportOptions
        Public Property IntegrateExternalTools As Boolean
        Public Property ShowRulers As ShowRulersFlags
        Public ReadOnly Property ToolTip As New ToolTip

        Public Shadows Property Document As C1.C1Preview.C1PrintDocument
            Get
                Return mDocument
            End Get
            Set(ByVal value As C1.C1Preview.C1PrintDocument)
                mDocument = value
                If Not mInit Then Anzeigen()
            End Set
        End Property

        Public Property ZoomFactor As Double
            Get
                Return Zoom
            End Get
            Set(ByVal value As Double)
                Zoom = value
            End Set
        End Property

        Private Sub Anzeigen()
            MyBase.Document = If(mDocument Is Nothing, Nothing, mDocument.MakePrintDocument())
            InvalidatePreview()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
            Anzeigen()
        End Sub
    End Class

    Public Class ThumbnailView
        Inherits ListView
        Public Property ThumbnailSize As Size
        Public Property UseImageAsThumbnail As Boolean
    End Class

    Public Class FileToolBar
        Public ReadOnly Property PageSetup As New ToolStripButton
        Public ReadOnly Property Print As New ToolStripButton
        Public ReadOnly Property Save As New ToolStripButton
    End Class

    Public Class TextToolBar
        Public ReadOnly Property Find As New ToolStripButton
        Public ReadOnly Property SelectText As New ToolStripButton
    End Class

    Public Class ZoomToolBar
        Public ReadOnly Property ZoomTool As New ToolStripDropDownButton
        Public ReadOnly Property ZoomInTool As New ToolStripMenuItem("Vergrößern")
        Public ReadOnly Property ZoomOutTool As New ToolStripMenuItem("Verkleinern")
    End Class

    Public Class PreviewToolBars
        Public ReadOnly Property File As New FileToolBar
        Public ReadOnly Property Text As New TextToolBar
        Public ReadOnly Property Zoom As New ZoomToolBar
    End Class

    ''' <summary>
    ''' The preview pane with its toolbar (page setup, print, zoom) and the side panes. Export and
    ''' the text search are not part of the stand-in; their buttons are there but do nothing.
    ''' </summary>
    Public Class C1PrintPreviewControl
        Inherits UserControl

        Public ReadOnly Property PreviewPane As New C1PreviewPane
        Public ReadOnly Property PreviewOutlineView As New TreeView
        Public ReadOnly Property PreviewTextSearchPanel As New Panel
        Public ReadOnly Property PreviewThumbnailView As New ThumbnailView
        Public ReadOnly Property ToolBars As New PreviewToolBars
        ''' <summary>
        ''' AvailablePreviewActions and StatusBarVisible are only stored in this stub and change
        ''' nothing on screen; in C1PrintPreviewControl they decide which actions are offered and
        ''' whether the status bar is shown.
        ''' </summary>
        Public Property AvailablePreviewActions As C1PreviewActionFlags
        Public Property StatusBarVisible As Boolean
        Private ReadOnly mLeiste As New ToolStrip
        Private ReadOnly mSeitenleiste As New Panel With {.Dock = DockStyle.Left, .Width = 165}

        Public Sub New()
            PreviewPane.Dock = DockStyle.Fill
            mSeitenleiste.Controls.Add(PreviewThumbnailView)
            mSeitenleiste.Controls.Add(PreviewOutlineView)
            Controls.Add(PreviewPane)
            Controls.Add(PreviewTextSearchPanel)
            Controls.Add(mSeitenleiste)
            Controls.Add(mLeiste)
            With ToolBars
                mLeiste.Items.AddRange(New ToolStripItem() {.File.Print, .File.PageSetup, .File.Save, .Text.Find, .Text.SelectText, .Zoom.ZoomTool})
                ' The print button sends the pages straight to the default printer without a print
                ' dialog; in C1PrintPreviewControl the print button first opens a print dialog.
                AddHandler .File.Print.Click, Sub() If PreviewPane.Document IsNot Nothing Then PreviewPane.Document.MakePrintDocument().Print()
                AddHandler .File.PageSetup.Click, Sub()
                                                      ' The dialog edits a new PageSettings that is
                                                      ' dropped when the dialog closes, so nothing chosen
                                                      ' here reaches the preview or the print;
                                                      ' C1PrintPreviewControl applies the page setup to
                                                      ' the shown document.
                                                      Using d As New PageSetupDialog With {.PageSettings = New PageSettings}
                                                          d.ShowDialog()
                                                      End Using
                                                  End Sub
                AddHandler .Zoom.ZoomInTool.Click, Sub() PreviewPane.ZoomFactor *= 1.25
                AddHandler .Zoom.ZoomOutTool.Click, Sub() PreviewPane.ZoomFactor /= 1.25
            End With
        End Sub

        Public Property NavigationPanelVisible As Boolean
            Get
                Return mSeitenleiste.Visible
            End Get
            Set(ByVal value As Boolean)
                mSeitenleiste.Visible = value
            End Set
        End Property

        Public Property Document As C1.C1Preview.C1PrintDocument
            Get
                Return PreviewPane.Document
            End Get
            Set(ByVal value As C1.C1Preview.C1PrintDocument)
                PreviewPane.Document = value
            End Set
        End Property
    End Class

End Namespace
