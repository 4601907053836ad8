Imports C1.C1Pdf

''' <summary>
''' Writes the shown rows and columns of a grid into a PDF file, with the title at the top and the
''' footer at the bottom of every page; a row whose UserData is "*" ends its page.
''' </summary>
Public Class FlexPdfCreator
    Private ReadOnly fgP As C1.Win.C1FlexGrid.C1FlexGrid
    Private ReadOnly Titel As String
    Private ReadOnly Fuss As String
    Private ReadOnly Querformat As Boolean
    Friend ReadOnly Dialog As New SaveFileDialog

    Private ReadOnly TitelFont As New Font("Tahoma", 12, FontStyle.Bold)
    Private ReadOnly ZellenFont As New Font("Tahoma", 9)
    Private ReadOnly FussFont As New Font("Tahoma", 8)
    Private Const Rand As Single = 50

    Public Sub New(ByVal grid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal title As String, ByVal footer As String, ByVal landscape As Boolean)
        fgP = grid
        Titel = title
        Fuss = footer
        Querformat = landscape
    End Sub

    ''' <summary>
    ''' Asks for the .pdf file name and writes the grid from row ersteZeile on.
    ''' </summary>
    Public Sub Save(ByVal ersteZeile As Integer)
        Dialog.Filter = "(*.pdf)|*.pdf"
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim pdf As New C1PdfDocument
        pdf.Landscape = Querformat
        Dim seite As RectangleF = pdf.PageRectangle
        Dim oben As Single = Seitenrahmen(pdf, seite)
        Dim unten As Single = seite.Bottom - Rand - 30
        Dim y As Single = oben
        Dim r, c As Integer
        For r = ersteZeile To fgP.Rows.Count - 1
            If fgP.Rows(r).Height <> 0 Then
                ' Pixels to points.
                Dim hoehe As Single = If(fgP.Rows(r).Height > 0, fgP.Rows(r).Height, 20) * 0.75F
                If y + hoehe > unten Then
                    pdf.NewPage()
                    y = Seitenrahmen(pdf, seite)
                End If
                Dim x As Single = Rand
                For c = fgP.Cols.Fixed To fgP.Cols.Count - 1
                    If fgP.Cols(c).Width <> 0 Then
                        Dim breite As Single = If(fgP.Cols(c).Width > 0, fgP.Cols(c).Width, 90) * 0.75F
                        Dim zelle As New RectangleF(x, y, breite, hoehe)
                        pdf.DrawRectangle(Pens.Gray, zelle)
                        zelle.Inflate(-2, -2)
                        Dim wert As Object = fgP(r, c)
                        If TypeOf wert Is Double Then
                            pdf.DrawString(Format(wert, "###,##0.00"), ZellenFont, Brushes.Black, zelle, New StringFormat With {.Alignment = StringAlignment.Far})
                        Else
                            pdf.DrawString(CStr(wert), ZellenFont, Brushes.Black, zelle)
                        End If
                        x = x + breite
                    End If
                Next c
                y = y + hoehe
            End If
            If CStr(fgP.Rows(r).UserData) = "*" Then
                pdf.NewPage()
                y = Seitenrahmen(pdf, seite)
            End If
        Next r
        pdf.Save(Dialog.FileName)
    End Sub

    ''' <summary>Title and footer of a page; returns where the rows begin.</summary>
    Private Function Seitenrahmen(ByVal pdf As C1PdfDocument, ByVal seite As RectangleF) As Single
        pdf.DrawString(Titel, TitelFont, Brushes.Black, New RectangleF(Rand, Rand, seite.Width - 2 * Rand, 20))
        pdf.DrawLine(Pens.Black, Rand, Rand + 22, seite.Width - Rand, Rand + 22)
        pdf.DrawString(Fuss, FussFont, Brushes.Black, New RectangleF(Rand, seite.Bottom - Rand - 24, seite.Width - 2 * Rand, 24))
        Return Rand + 30
    End Function

End Class
