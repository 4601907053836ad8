Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel

Public Class AusgabeTests

    ''' <summary>
    ''' Fills three inputs with fixed values and runs Berechne, so each test below starts from the
    ''' same computed form and closes it at its end.
    ''' </summary>
    Private Shared Function BerechneterFall() As Form1
        Dim f = Starte()
        f.Jahresüberschuss.Value = 100000
        f.Hebesatz.Value = 400
        f.AusschüttungProz.Value = 50
        Berechne(f)
        Return f
    End Function

    Private Shared Function Seiten(ByVal pdf As String) As Integer
        ' Counts page objects: the lookahead keeps the /Type /Pages tree node out of the count,
        ' and ASCII reading is enough because only dictionary keys are matched.
        Return Regex.Matches(File.ReadAllText(pdf, Text.Encoding.ASCII), "/Type\s*/Page(?!s)").Count
    End Function

    <Fact>
    Sub ExcelExportSchreibtDieGezeigteAnsicht()
        Dim f = BerechneterFall()
        ' Deleting any older file first means the sheet read below can only come from this export.
        If File.Exists(Excel_Speicherort()) Then File.Delete(Excel_Speicherort())
        MitDialogen(Sub() f.ToolStripExcel.PerformClick())
        Using fs As New FileStream(Excel_Speicherort(), FileMode.Open, FileAccess.Read)
            Dim blatt = New HSSFWorkbook(fs).GetSheetAt(0)
            ' View 0: rows 20 to 36, columns 4 and 5.
            Assert.Equal(16, blatt.LastRowNum)
            Assert.Equal("Gewinn vor Gewerbesteuer", blatt.GetRow(0).GetCell(0).StringCellValue)
            Assert.Equal(100000.0, blatt.GetRow(0).GetCell(1).NumericCellValue)
            ' Sheet row 15 holds grid row 20 + 15 = 35.
            Assert.Equal(CDbl(f.fg(35, 5)), blatt.GetRow(15).GetCell(1).NumericCellValue)
            Assert.Equal("Kapitalgesellschaften", blatt.Header.Center)
            Assert.Contains(Fußtext, blatt.Footer.Left)
            Assert.Contains("Seite", blatt.Footer.Right)
            Assert.False(blatt.PrintSetup.Landscape)
        End Using
        f.Close()
    End Sub

    <Fact>
    Sub PdfExportBeginntNachJederMarkeEineNeueSeite()
        Dim f = BerechneterFall()
        f.combo5.SelectedIndex = 2
        Dim ohne = TempDatei(".pdf"), mit = TempDatei(".pdf")
        Dim pdf As New FlexPdfCreator(f.fg, "Kapitalgesellschaften", Fußtext, False)
        pdf.Dialog.FileName = ohne
        MitDialogen(Sub() pdf.Save(0))
        ' UserData "*" marks rows 35 and 40; with two marks the same view grows from one page to
        ' three, one new page after each mark.
        f.fg.Rows(35).UserData = "*"
        f.fg.Rows(40).UserData = "*"
        pdf = New FlexPdfCreator(f.fg, "Kapitalgesellschaften", Fußtext, False)
        pdf.Dialog.FileName = mit
        MitDialogen(Sub() pdf.Save(0))
        Assert.Equal(1, Seiten(ohne))
        Assert.Equal(3, Seiten(mit))
        f.Close()
    End Sub

    <Fact>
    Sub DruckvorschauZeigtDieZeilenDerGesellschaft()
        Dim f = BerechneterFall()
        ' Index1 is a private field of Form1, read by reflection; it is passed to anzeigen and
        ' used as the last row compared below.
        Dim index1 As Integer = GetType(Form1).GetField("Index1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        Dim d As New Druckvorschau
        d.Show()
        d.anzeigen(f.fg, 1, index1, 0)
        Application.DoEvents()
        Dim tabelle = CType(d.Vorschau.Document.Body.Children(0), C1.C1Preview.RenderTable)
        For i As Integer = 1 To index1
            Assert.Equal(CStr(f.fg(i, 1)), tabelle.Cells(i, 1).Text)
        Next
        ' Format uses the current culture, so the expected text is built the same way instead of
        ' being written out as a literal.
        Assert.Equal(Format(14000.0, "###,##0.00"), tabelle.Cells(16, 2).Text)
        d.Dispose()
        f.Close()
    End Sub

    <Fact>
    Sub DruckenZeigtDieVorschauDerAnsicht()
        Dim f = BerechneterFall()
        Dim weitereSeiten As New List(Of Boolean)
        ' The handler records HasMorePages after each printed page; only the first entry is
        ' checked below.
        AddHandler f.fg.PrintParameters.PrintDocument.PrintPage, Sub(s, e) weitereSeiten.Add(e.HasMorePages)
        MitDialogen(Sub() f.ToolStripButtonDrucken.PerformClick())
        Assert.Equal("Kapitalgesellschaften", f.fg.PrintParameters.PrintDocument.DocumentName)
        ' The 17 rows of view 0 fit on the first page.
        Assert.False(weitereSeiten(0))
        f.Close()
    End Sub

End Class
