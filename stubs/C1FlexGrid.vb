' Stand-in for ComponentOne's C1FlexGrid (C1.Win.C1FlexGrid): a table of cells with fixed rows and
' columns, hidden rows (Height 0) and columns (Width 0), named cell styles, text and Excel files,
' and printing through a PrintDocument.
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace C1.Win.C1FlexGrid

    Public Enum FileFormatEnum
        TextComma = 0
        Excel = 2
    End Enum

    <Flags()> Public Enum FileFlags
        None = 0
        AsDisplayed = 1
    End Enum

    <Flags()> Public Enum PrintGridFlags
        None = 0
        ShowPreviewDialog = 1
    End Enum

    ''' <summary>
    ''' Only a name and a back colour are kept; C1FlexGrid's CellStyle also sets font, fore colour,
    ''' alignment, borders and number format.
    ''' </summary>
    Public Class CellStyle
        Public Property Name As String
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class CellStyleCollection
        Private ReadOnly mStyles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The style of that name, created on its first call.</summary>
        Public Function Add(ByVal name As String) As CellStyle
            If Not mStyles.ContainsKey(name) Then mStyles(name) = New CellStyle With {.Name = name}
            Return mStyles(name)
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Return mStyles(name)
            End Get
        End Property
    End Class

    ''' <summary>What rows and columns share: a size in pixels (-1 the default, 0 hidden) and UserData.</summary>
    Public MustInherit Class RowCol
        Friend Grid As C1FlexGrid
        Private mSize As Integer = -1

        Protected Property Size As Integer
            Get
                Return mSize
            End Get
            Set(ByVal value As Integer)
                mSize = value
                Grid.Neuzeichnen()
            End Set
        End Property

        Public Property UserData As Object
    End Class

    Public Class Row
        Inherits RowCol
        Friend ReadOnly Cells As New Dictionary(Of Integer, Object)
        Friend ReadOnly CellStyles As New Dictionary(Of Integer, CellStyle)

        ''' <summary>Pixels; -1 is the grid's Rows.DefaultSize and 0 hides the row.</summary>
        Public Property Height As Integer
            Get
                Return Size
            End Get
            Set(ByVal value As Integer)
                Size = value
            End Set
        End Property
    End Class

    Public Class Column
        Inherits RowCol

        ''' <summary>Pixels; -1 is the default width and 0 hides the column.</summary>
        Public Property Width As Integer
            Get
                Return Size
            End Get
            Set(ByVal value As Integer)
                Size = value
            End Set
        End Property
    End Class

    Public Class RowColCollection(Of T As {RowCol, New})
        Protected ReadOnly mGrid As C1FlexGrid
        Private ReadOnly mListe As New List(Of T)

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Public Property Count As Integer
            Get
                Return mListe.Count
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then Throw New ArgumentOutOfRangeException("Count")
                While mListe.Count > value
                    mListe.RemoveAt(mListe.Count - 1)
                End While
                While mListe.Count < value
                    mListe.Add(New T With {.Grid = mGrid})
                End While
                mGrid.Neuzeichnen()
            End Set
        End Property

        Public Property Fixed As Integer = 1

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return mListe(index)
            End Get
        End Property
    End Class

    Public Class RowCollection
        Inherits RowColCollection(Of Row)
        Private mDefaultSize As Integer = 18

        Friend Sub New(ByVal grid As C1FlexGrid)
            MyBase.New(grid)
        End Sub

        Public Property DefaultSize As Integer
            Get
                Return mDefaultSize
            End Get
            Set(ByVal value As Integer)
                mDefaultSize = value
                mGrid.Neuzeichnen()
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Inherits RowColCollection(Of Column)

        Friend Sub New(ByVal grid As C1FlexGrid)
            MyBase.New(grid)
        End Sub
    End Class

    Public Class CellRange
        Private ReadOnly mGrid As C1FlexGrid
        Private ReadOnly mR1, mC1, mR2, mC2 As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            mGrid = grid
            mR1 = Math.Min(r1, r2) : mR2 = Math.Max(r1, r2)
            mC1 = Math.Min(c1, c2) : mC2 = Math.Max(c1, c2)
        End Sub

        ''' <summary>Setting gives every cell of the range this style.</summary>
        Public Property Style As CellStyle
            Get
                Dim cs As CellStyle = Nothing
                mGrid.Rows(mR1).CellStyles.TryGetValue(mC1, cs)
                Return cs
            End Get
            Set(ByVal value As CellStyle)
                For r As Integer = mR1 To mR2
                    For c As Integer = mC1 To mC2
                        mGrid.Rows(r).CellStyles(c) = value
                    Next
                Next
                mGrid.Neuzeichnen()
            End Set
        End Property
    End Class

    Public Class GridPrinter
        Public ReadOnly Property PrintDocument As New PrintDocument
        Public ReadOnly Property PrintPreviewDialog As New PrintPreviewDialog
        Public Property HeaderFont As Font = New Font("Tahoma", 10, FontStyle.Bold)
        Friend ReadOnly FooterFont As New Font("Tahoma", 8)
    End Class

    ''' <summary>
    ''' Cells are drawn but cannot be edited, clicked or selected with mouse or keys in this stub,
    ''' unlike C1FlexGrid, which edits cells in place.
    ''' </summary>
    Public Class C1FlexGrid
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private mColumnInfo As String = ""
        Private mSelection As Rectangle
        Private mDruckZeile As Integer
        Private mKopf, mFuss As String

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As New CellStyleCollection
        Public ReadOnly Property PrintParameters As New GridPrinter
        ''' <summary>
        ''' The string is only stored; C1FlexGrid reads the style definitions in StyleInfo into its
        ''' Styles.
        ''' </summary>
        Public Property StyleInfo As String = ""

        Public Sub New()
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            Rows.Count = 50
            Cols.Count = 10
            DoubleBuffered = True
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
            AddHandler PrintParameters.PrintDocument.BeginPrint, Sub() mDruckZeile = 0
            AddHandler PrintParameters.PrintDocument.PrintPage, AddressOf DruckSeite
        End Sub

        ''' <summary>"count,fixed,...": the first two numbers set Cols.Count and Cols.Fixed.</summary>
        Public Property ColumnInfo As String
            Get
                Return mColumnInfo
            End Get
            Set(ByVal value As String)
                mColumnInfo = value
                Dim teile() As String = value.Split(","c)
                If teile.Length >= 2 Then
                    Cols.Count = CInt(teile(0))
                    Cols.Fixed = CInt(teile(1))
                End If
            End Set
        End Property

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                PruefeZelle(row, col)
                Dim v As Object = Nothing
                Rows(row).Cells.TryGetValue(col, v)
                Return v
            End Get
            Set(ByVal value As Object)
                PruefeZelle(row, col)
                Rows(row).Cells(col) = value
                Neuzeichnen()
            End Set
        End Property

        Private Sub PruefeZelle(ByVal row As Integer, ByVal col As Integer)
            If row < 0 OrElse row >= Rows.Count Then Throw New IndexOutOfRangeException("Zeile " & row & " liegt außerhalb des Rasters.")
            If col < 0 OrElse col >= Cols.Count Then Throw New IndexOutOfRangeException("Spalte " & col & " liegt außerhalb des Rasters.")
        End Sub

        Public Function GetCellRange(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer) As CellRange
            PruefeZelle(r1, c1)
            PruefeZelle(r2, c2)
            Return New CellRange(Me, r1, c1, r2, c2)
        End Function

        Public Overloads Sub [Select](ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            ' The range is only stored and never drawn; C1FlexGrid highlights the selected cells.
            mSelection = Rectangle.FromLTRB(c1, r1, c2, r2)
            Neuzeichnen()
        End Sub

        ''' <summary>The cell's text as the grid shows it.</summary>
        Friend Function Anzeigetext(ByVal row As Integer, ByVal col As Integer) As String
            Return Convert.ToString(Item(row, col), CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Shown height of a row: its Height, or Rows.DefaultSize while that is -1.</summary>
        Friend Function Zeilenhoehe(ByVal row As Integer) As Integer
            Dim h As Integer = Rows(row).Height
            Return If(h < 0, Rows.DefaultSize, h)
        End Function

        ''' <summary>Shown width of a column: its Width, or 20 (fixed) / 90 pixels while that is -1.</summary>
        Friend Function Spaltenbreite(ByVal col As Integer) As Integer
            Dim w As Integer = Cols(col).Width
            If w >= 0 Then Return w
            Return If(col < Cols.Fixed, 20, 90)
        End Function

#Region "Dateien"
        ''' <summary>TextComma: one line a row, cells separated by commas, quoted where they hold a comma or quote.</summary>
        Public Sub SaveGrid(ByVal fileName As String, ByVal format As FileFormatEnum, ByVal flags As FileFlags)
            ' Here AsDisplayed drops hidden rows and columns, and fixed cells are always saved; in
            ' C1FlexGrid, AsDisplayed saves cells as formatted text, VisibleOnly is the flag that
            ' skips hidden ones, and fixed cells are left out unless IncludeFixedCells is set.
            Dim nurSichtbar As Boolean = (flags And FileFlags.AsDisplayed) <> 0
            Dim zeilen As New List(Of Integer), spalten As New List(Of Integer)
            For r As Integer = 0 To Rows.Count - 1
                If Not nurSichtbar OrElse Zeilenhoehe(r) > 0 Then zeilen.Add(r)
            Next
            For c As Integer = 0 To Cols.Count - 1
                If Not nurSichtbar OrElse Spaltenbreite(c) > 0 Then spalten.Add(c)
            Next
            If format = FileFormatEnum.Excel Then
                Dim book As New C1.C1Excel.C1XLBook
                Dim sheet = book.Sheets(0)
                For i As Integer = 0 To zeilen.Count - 1
                    For j As Integer = 0 To spalten.Count - 1
                        sheet(i, j).Value = Item(zeilen(i), spalten(j))
                    Next
                Next
                For j As Integer = 0 To spalten.Count - 1
                    sheet.Columns(j).Width = Spaltenbreite(spalten(j)) * 15
                Next
                book.Save(fileName)
                Return
            End If
            Dim sb As New StringBuilder
            For Each r As Integer In zeilen
                Dim felder As New List(Of String)
                For Each c As Integer In spalten
                    Dim t As String = Anzeigetext(r, c)
                    If t.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then t = """" & t.Replace("""", """""") & """"
                    felder.Add(t)
                Next
                sb.Append(String.Join(",", felder)).Append(ControlChars.CrLf)
            Next
            File.WriteAllText(fileName, sb.ToString(), Encoding.UTF8)
        End Sub

        ''' <summary>Reads what SaveGrid wrote in TextComma format back, cell for cell, as text.</summary>
        Public Sub LoadGrid(ByVal fileName As String, ByVal format As FileFormatEnum, ByVal flags As FileFlags)
            ' Only TextComma loads here and the flags are ignored; C1FlexGrid's LoadGrid also
            ' reads Excel files.
            If format <> FileFormatEnum.TextComma Then Throw New NotSupportedException("Nur Textdateien (TextComma) können geladen werden.")
            Dim zeilen As New List(Of List(Of String))
            Dim text As String = File.ReadAllText(fileName, Encoding.UTF8)
            Dim zeile As New List(Of String), feld As New StringBuilder
            Dim inQuotes As Boolean = False, i As Integer = 0
            While i < text.Length
                Dim ch As Char = text(i)
                If inQuotes Then
                    If ch = """"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        feld.Append(""""c) : i += 1
                    ElseIf ch = """"c Then
                        inQuotes = False
                    Else
                        feld.Append(ch)
                    End If
                ElseIf ch = """"c Then
                    inQuotes = True
                ElseIf ch = ","c Then
                    zeile.Add(feld.ToString()) : feld.Clear()
                ElseIf ch = ControlChars.Lf OrElse ch = ControlChars.Cr Then
                    If ch = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then i += 1
                    zeile.Add(feld.ToString()) : feld.Clear()
                    zeilen.Add(zeile) : zeile = New List(Of String)
                Else
                    feld.Append(ch)
                End If
                i += 1
            End While
            If inQuotes Then Throw New InvalidDataException("Die Datei endet in einem offenen Anführungszeichen.")
            If feld.Length > 0 OrElse zeile.Count > 0 Then zeile.Add(feld.ToString()) : zeilen.Add(zeile)
            Dim spalten As Integer = 0
            For Each z In zeilen
                spalten = Math.Max(spalten, z.Count)
            Next
            Rows.Count = zeilen.Count
            Cols.Count = spalten
            For r As Integer = 0 To zeilen.Count - 1
                Rows(r).Cells.Clear()
                For c As Integer = 0 To zeilen(r).Count - 1
                    Rows(r).Cells(c) = zeilen(r)(c)
                Next
            Next
            Neuzeichnen()
        End Sub
#End Region

#Region "Drucken"
        ''' <summary>Prints the shown rows and columns with header and footer; the preview dialog on request.</summary>
        Public Function PrintGrid(ByVal docName As String, ByVal flags As PrintGridFlags, ByVal header As String, ByVal footer As String) As Boolean
            mKopf = header
            mFuss = footer
            PrintParameters.PrintDocument.DocumentName = docName
            If (flags And PrintGridFlags.ShowPreviewDialog) <> 0 Then
                PrintParameters.PrintPreviewDialog.Document = PrintParameters.PrintDocument
                PrintParameters.PrintPreviewDialog.ShowDialog()
            Else
                PrintParameters.PrintDocument.Print()
            End If
            Return True
        End Function

        Private Sub DruckSeite(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim g As Graphics = e.Graphics
            Dim rand As Rectangle = e.MarginBounds
            Dim y As Single = rand.Top
            If mKopf <> "" Then
                ' Header and footer are drawn as plain left-aligned text; C1FlexGrid splits them
                ' at tab characters into left, centre and right parts and fills in {0} and {1}
                ' with the page number and page count.
                g.DrawString(mKopf, PrintParameters.HeaderFont, Brushes.Black, rand.Left, y)
                y += g.MeasureString(mKopf, PrintParameters.HeaderFont).Height + 10
            End If
            If mFuss <> "" Then
                Dim h As Single = g.MeasureString(mFuss, PrintParameters.FooterFont).Height
                g.DrawString(mFuss, PrintParameters.FooterFont, Brushes.Black, rand.Left, rand.Bottom - h)
            End If
            While mDruckZeile < Rows.Count
                Dim hoehe As Integer = Zeilenhoehe(mDruckZeile)
                If hoehe > 0 Then
                    If y + hoehe > rand.Bottom - 40 AndAlso y > rand.Top + 40 Then
                        e.HasMorePages = True
                        Return
                    End If
                    Dim x As Single = rand.Left
                    For c As Integer = 0 To Cols.Count - 1
                        Dim breite As Integer = Spaltenbreite(c)
                        If breite > 0 Then
                            Dim zelle As New RectangleF(x, y, breite, hoehe)
                            g.DrawRectangle(Pens.Gray, zelle.X, zelle.Y, zelle.Width, zelle.Height)
                            g.DrawString(Anzeigetext(mDruckZeile, c), Font, Brushes.Black, zelle, Ausrichtung(mDruckZeile, c))
                            x += breite
                        End If
                    Next
                    y += hoehe
                End If
                mDruckZeile += 1
            End While
            e.HasMorePages = False
        End Sub
#End Region

#Region "Darstellung"
        Friend Sub Neuzeichnen()
            Dim breite As Integer = 0, hoehe As Integer = 0
            If Cols Is Nothing OrElse Rows Is Nothing Then Return
            For c As Integer = 0 To Cols.Count - 1
                breite += Spaltenbreite(c)
            Next
            For r As Integer = 0 To Rows.Count - 1
                hoehe += Zeilenhoehe(r)
            Next
            AutoScrollMinSize = New Size(breite, hoehe)
            Invalidate()
        End Sub

        Private Function Ausrichtung(ByVal row As Integer, ByVal col As Integer) As StringFormat
            Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
            Dim v As Object = Item(row, col)
            If v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso IsNumeric(v) Then sf.Alignment = StringAlignment.Far
            Return sf
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim y As Integer = AutoScrollPosition.Y
            For r As Integer = 0 To Rows.Count - 1
                Dim hoehe As Integer = Zeilenhoehe(r)
                If hoehe <= 0 Then Continue For
                Dim x As Integer = AutoScrollPosition.X
                For c As Integer = 0 To Cols.Count - 1
                    Dim breite As Integer = Spaltenbreite(c)
                    If breite <= 0 Then Continue For
                    Dim zelle As New Rectangle(x, y, breite, hoehe)
                    Dim farbe As Color = Color.White
                    Dim cs As CellStyle = Nothing
                    If r < Rows.Fixed OrElse c < Cols.Fixed Then
                        farbe = SystemColors.Control
                    ElseIf Rows(r).CellStyles.TryGetValue(c, cs) AndAlso Not cs.BackColor.IsEmpty Then
                        farbe = cs.BackColor
                    End If
                    Using b As New SolidBrush(farbe)
                        g.FillRectangle(b, zelle)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDark, zelle)
                    Dim innen As New Rectangle(zelle.X + 2, zelle.Y, zelle.Width - 4, zelle.Height)
                    ' Values are shown through plain Convert.ToString, since columns here have no
                    ' Format; C1FlexGrid formats a cell with its column's Format string.
                    g.DrawString(Anzeigetext(r, c), Font, Brushes.Black, innen, Ausrichtung(r, c))
                    x += breite
                Next
                y += hoehe
            Next
        End Sub
#End Region

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
            Neuzeichnen()
        End Sub
    End Class

End Namespace
