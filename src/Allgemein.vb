''' <summary>
''' Values shared by Form1 and the export modules.
''' </summary>
Module Allgemein

    ' Text of the status line when a step fails (every Catch shows it).
    Public fehlertext As String = "Bei der Berechnung ist ein Fehler aufgetreten. Bitte prüfen Sie Ihre Eingaben."
    ' Suffix of the window title; the start sets it from the licence checks.
    Public Programmname As String = ""
    Public Fußtext As String = "© musterverlag.example"
    Public Fußzeile As String = ""
    Public Kopfzeile As String = ""
    Public docname As String = ""
    ' Set by Datcheck when an input fails its check; Berechnen_Click then stops.
    Public mistake As Boolean = False

End Module
