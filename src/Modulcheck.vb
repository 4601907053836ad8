''' <summary>
''' Reads a stored string from a random-access file in the user's application data folder and sets
''' the public `Version` flag by comparing it with a fixed literal.
''' </summary>
Module Modulcheck
    Public Version = True

    Sub modcheck()

        Try
            Dim vers As String
            Dim ordner As String
            Dim datei As String
            vers = "1"
            ordner = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "FennoLio")
            datei = ordner + "\M3MC"
            ' File number 1 is closed first so that opening the file cannot fail because that
            ' number is still in use.
            FileClose(1)
            FileOpen(1, datei, OpenMode.Random)
            FileGetObject(1, vers, 1)
            FileClose(1)
            ' A missing or unreadable file raises an exception and sets `Version` to False, the
            ' same as a mismatching value.
            If vers <> "AT6HQW23F" Then
                Version = False
            Else
                Version = True
            End If
        Catch
            Version = False
            FileClose(1)
        End Try
    End Sub
End Module
