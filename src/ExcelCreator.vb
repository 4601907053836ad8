''' <summary>
''' Saves a flex grid to a user-chosen Excel file and opens it; the dialog and file name persist
''' across calls.
''' </summary>
Public Class ExcelCreator
    Dim dialogspeichert As New SaveFileDialog
    Dim dateiname As String = ""
    
    Public Sub excelExport(ByVal fgE As C1.Win.C1FlexGrid.C1FlexGrid)
        Try

            dialogspeichert.Filter = "(*.XLS)|*.XLS"

            ' Cancelling skips saving and leaves dateiname unchanged.
            If dialogspeichert.ShowDialog() = DialogResult.OK Then
                fgE.SaveGrid(dialogspeichert.FileName, C1.Win.C1FlexGrid.FileFormatEnum.Excel, _
                   C1.Win.C1FlexGrid.FileFlags.AsDisplayed)
                dateiname = dialogspeichert.FileName
                ' Opens the file with the program registered for its extension.
                System.Diagnostics.Process.Start(dateiname)
            End If
        Catch ex As Exception
            ' Save or open failures show a message instead of reaching the caller.
            MsgBox("Fehler: " & ex.Message)
            Exit Sub
        End Try
    End Sub

End Class
