Imports C1.C1Excel

Module ExcelExport

    ''' <summary>
    ''' Where the Excel export writes: Kapitalgesellschaften.xls in the user's temporary folder.
    ''' </summary>
    Public Function Excel_Speicherort() As String
        Return System.IO.Path.Combine(System.IO.Path.GetTempPath(), "Kapitalgesellschaften.xls")
    End Function

    ''' <summary>
    ''' Writes the shown rows and columns of the grid (the chosen result view) into an .xls file,
    ''' with Kopfzeile as page header and Fußzeile (Excel codes) as footer, then opens it with the
    ''' program registered for .xls; where there is none, a message names the file.
    ''' </summary>
    Public Sub Excel_Export(ByVal fgx As C1.Win.C1FlexGrid.C1FlexGrid, ByVal Datei As String, ByVal Querformat As Boolean)
        Dim book As New C1XLBook
        Dim sheet As XLSheet = book.Sheets(0)
        Dim i As Integer = 0
        Dim r, c, j As Integer
        For r = fgx.Rows.Fixed To fgx.Rows.Count - 1
            If fgx.Rows(r).Height <> 0 Then
                j = 0
                For c = fgx.Cols.Fixed To fgx.Cols.Count - 1
                    If fgx.Cols(c).Width <> 0 Then
                        sheet(i, j).Value = fgx(r, c)
                        ' Pixels to twips.
                        If fgx.Cols(c).Width > 0 Then sheet.Columns(j).Width = fgx.Cols(c).Width * 15
                        j = j + 1
                    End If
                Next c
                i = i + 1
            End If
        Next r
        sheet.PrintSettings.Header = "&C" & Kopfzeile
        sheet.PrintSettings.Footer = Fußzeile
        sheet.PrintSettings.Landscape = Querformat
        book.Save(Datei)
        Try
            System.Diagnostics.Process.Start(Datei)
        Catch
            MsgBox("Die Excel-Datei wurde gespeichert:" & vbCrLf & Datei, MsgBoxStyle.Information, "Excel-Export")
        End Try
    End Sub

End Module
