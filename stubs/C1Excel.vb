' Stand-in for ComponentOne's C1Excel (C1.C1Excel): a workbook of sheets, cells, column widths and
' print settings; Save writes a real .xls through NPOI.
Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace C1.C1Excel

    ''' <summary>The program imports this type's shared members and calls none of them.</summary>
    Public NotInheritable Class XLColor
    End Class

    ''' <summary>
    ''' Only a value is kept; ComponentOne's XLCell also has a Style for fonts, number formats and
    ''' borders, none of which this stub writes.
    ''' </summary>
    Public Class XLCell
        Public Property Value As Object
    End Class

    Public Class XLColumn
        ''' <summary>Twips (1/1440 inch); -1 is Excel's default.</summary>
        Public Property Width As Integer = -1
    End Class

    Public Class XLPrintSettings
        ''' <summary>Excel header codes: &amp;L, &amp;C, &amp;R start the sections; &amp;D, &amp;P, &amp;N stay as fields.</summary>
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property Landscape As Boolean
    End Class

    Public Class XLSheet
        Private ReadOnly mZellen As New Dictionary(Of Long, XLCell)
        Private ReadOnly mSpalten As New Dictionary(Of Integer, XLColumn)

        Public Property Name As String
        Public Property PrintSettings As New XLPrintSettings

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal col As Integer) As XLCell
            Get
                Dim key As Long = CLng(row) << 16 Or col
                If Not mZellen.ContainsKey(key) Then mZellen(key) = New XLCell
                Return mZellen(key)
            End Get
        End Property

        Public ReadOnly Property Columns(ByVal index As Integer) As XLColumn
            Get
                If Not mSpalten.ContainsKey(index) Then mSpalten(index) = New XLColumn
                Return mSpalten(index)
            End Get
        End Property

        Friend Sub Schreiben(ByVal wb As HSSFWorkbook)
            Dim blatt As ISheet = wb.CreateSheet(Name)
            For Each paar In mZellen
                If paar.Value.Value Is Nothing OrElse IsDBNull(paar.Value.Value) Then Continue For
                Dim r As Integer = CInt(paar.Key >> 16), c As Integer = CInt(paar.Key And &HFFFF)
                Dim zeile As IRow = If(blatt.GetRow(r), blatt.CreateRow(r))
                Dim zelle As ICell = zeile.CreateCell(c)
                Dim v As Object = paar.Value.Value
                ' A Date is not numeric here, so it is written as text; ComponentOne's C1Excel
                ' stores dates as Excel date values.
                If TypeOf v Is String OrElse Not IsNumeric(v) Then
                    zelle.SetCellValue(CStr(v))
                Else
                    zelle.SetCellValue(CDbl(v))
                End If
            Next
            For Each paar In mSpalten
                ' 256 units are one character of about 105 twips.
                If paar.Value.Width >= 0 Then blatt.SetColumnWidth(paar.Key, Math.Min(255 * 256, paar.Value.Width * 256 \ 105))
            Next
            Abschnitte(PrintSettings.Header, blatt.Header)
            Abschnitte(PrintSettings.Footer, blatt.Footer)
            blatt.PrintSetup.Landscape = PrintSettings.Landscape
        End Sub

        ''' <summary>Splits a header string at &amp;L, &amp;C and &amp;R; text before any of them is centred.</summary>
        Private Shared Sub Abschnitte(ByVal text As String, ByVal ziel As IHeaderFooter)
            Dim teile As New Dictionary(Of Char, String) From {{"L"c, ""}, {"C"c, ""}, {"R"c, ""}}
            Dim aktuell As Char = "C"c
            Dim i As Integer = 0
            While i < text.Length
                If text(i) = "&"c AndAlso i + 1 < text.Length AndAlso "LCR".IndexOf(text(i + 1)) >= 0 Then
                    aktuell = text(i + 1)
                    i += 2
                Else
                    teile(aktuell) &= text(i)
                    i += 1
                End If
            End While
            ziel.Left = teile("L"c)
            ziel.Center = teile("C"c)
            ziel.Right = teile("R"c)
        End Sub
    End Class

    Public Class XLSheetCollection
        Private ReadOnly mBlaetter As New List(Of XLSheet)

        Public Function Add(ByVal name As String) As XLSheet
            Dim s As New XLSheet(name)
            mBlaetter.Add(s)
            Return s
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return mBlaetter.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As XLSheet
            Get
                Return mBlaetter(index)
            End Get
        End Property
    End Class

    ''' <summary>A new book holds one empty sheet.</summary>
    Public Class C1XLBook
        Inherits Component

        Public ReadOnly Property Sheets As New XLSheetCollection

        Public Sub New()
            Sheets.Add("Sheet1")
        End Sub

        Public Sub Save(ByVal fileName As String)
            ' Every book is written as an .xls workbook, whatever the file name's extension;
            ' ComponentOne's C1XLBook can also save .xlsx.
            Dim wb As New HSSFWorkbook
            For i As Integer = 0 To Sheets.Count - 1
                Sheets(i).Schreiben(wb)
            Next
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub
    End Class

End Namespace
