Public Class Druckvorschau
    Dim i As Integer
    Dim j As Integer

    Public Sub anzeigen(ByVal fg As C1.Win.C1FlexGrid.C1FlexGrid, ByVal art As Integer, ByVal index1 As Integer, ByVal index2 As Integer)

        Try
            Vorschau.PreviewPane.ZoomFactor = 1
            Dim doc As New C1.C1Preview.C1PrintDocument()
            Dim rt1 As C1.C1Preview.RenderText
            Dim rt As C1.C1Preview.RenderTable

            rt = New C1.C1Preview.RenderTable

            doc.Clear()
            'Seitenkopf aufbauen
            Dim title1 As C1.C1Preview.RenderText = New C1.C1Preview.RenderText

            title1.Style.Font = New Font("Tahoma", 12, FontStyle.Bold)
            title1.Text = "Kapitalgesellschaften - musterverlag.example" & Chr(13) & " "
            rt1 = New C1.C1Preview.RenderText
            ' The bracketed tags are filled in with the current page number and the total page
            ' count when the document renders.
            rt1.Text = "© musterverlag.example" & Chr(13) & "gedruckt am: " & DateTime.Today & Chr(13) & "Seite [pageNo] / [PageCount]"

            doc.PageLayout.PageHeader = title1
            doc.PageLayout.PageFooter = rt1

            rt.Style.GridLines.All = C1.C1Preview.LineDef.Default

            rt.ColGroups(1, 1).Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Left
            ' The right alignment covers the table rows from 1 up to the grid's row count minus
            ' one, so it reaches the amount column.
            rt.RowGroups(1, fg.Rows.Count - 1).Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Right
            rt.ColGroups(0, fg.Cols.Count).Style.Font = New Font("Tahoma", 10)

            rt.Width = 5.3


            ' Only columns 1 and 2 are ever written, so column 0 gets zero width; 0 + 4 + 1.3
            ' matches the table width of 5.3.
            rt.Cols(0).Width = 0
            rt.Cols(1).Width = 4

            rt.Cols(2).Width = 1.3

            ' Table rows keep the grid's row numbers, and 0 to 3 are the only values that fill the
            ' table; any other `art` value yields an empty table.
            Select Case art
                Case 0

                    For i = 20 To 36

                        rt.Cells(i, 1).Text = fg.Item(i, 4)
                        ' The amount is formatted with thousands grouping and two decimals, so
                        ' under an English culture 1234.5 becomes 1,234.50.
                        rt.Cells(i, 2).Text = Format(fg.Item(i, 5), "###,##0.00")

                    Next
                Case 1

                    For i = 1 To index1
                        rt.Cells(i, 1).Text = fg.Item(i, 1)
                        rt.Cells(i, 2).Text = Format(fg.Item(i, 2), "###,##0.00")
                    Next

                Case 2


                    ' Case 2 starts two rows past `index1`; for example, `index1` = 5 and `index2`
                    ' = 9 copy grid rows 7 to 9.
                    For i = index1 + 2 To index2
                        rt.Cells(i, 1).Text = fg.Item(i, 1)
                        rt.Cells(i, 2).Text = Format(fg.Item(i, 2), "###,##0.00")
                    Next

                Case 3

                    For i = 1 To 17

                        rt.Cells(i, 1).Text = fg.Item(i, 4)
                        rt.Cells(i, 2).Text = Format(fg.Item(i, 5), "###,##0.00")

                    Next
            End Select

            doc.Body.Children.Add(rt) 'füge Tabelle der Liste hinzu


            ' The document only reaches the preview after the whole table is built; an exception
            ' earlier leaves the preview as it was.
            Vorschau.Document = doc

        Catch ex As Exception
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub

    Private Sub Druckvorschau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each time the form loads, it is placed at the screen's top-left corner.
        Me.Location = New Point(0, 0)
    End Sub
End Class
