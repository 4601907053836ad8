' Decides whether the program runs as a full version by reading seven stored values from a
' random-access file in the user's application-data folder and checking them against each other.
' Vollversion starts True and is cleared at the first failed check, on any exception, or when the
' caller-set Vers exceeds the licensed limit.
Option Explicit On
Imports System.Math
Imports System.IO
Imports System.Environment

Module Vollverscheck

    Public Vers As Integer
    Private i, VersUpdateende As Integer
    Public prompt As String
    Public reply As Object
    Public Pfad As String
    Public Vollversion As Boolean = True
    Public Zwert As Object
    ''' <summary>
    ''' Holds the stored values at indices 1 to 7, while index 0 stays unused.
    ''' </summary>
    Public Reg(7)
    Public dat1 As Date
    Public dat2 As Date
    Public dat4 As Date
    Public appdatapath As String
    Public Sub Vollversionscheck()
        Dim reg1, reg2, reg3 As String
        Dim reg02 As String
        Dim RX As String
        Dim zerl, zerl2, reg30, reg31 As String
        Dim Reg10 As Integer
        Try
            Vollversion = True
            appdatapath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "FennoLio")
            appdatapath = appdatapath & "\" & "RTUGHI"
            FileClose(1)
            FileOpen(1, appdatapath, OpenMode.Random)
            FileGetObject(1, Reg(1), 1)
            FileGetObject(1, Reg(2), 2)
            FileGetObject(1, Reg(3), 3)
            FileGetObject(1, Reg(4), 4)
            FileGetObject(1, Reg(5), 5)
            FileGetObject(1, Reg(6), 6)
            FileGetObject(1, Reg(7), 7)
            FileClose(1)
            ' Reg(5) below 212 allows ten versions beyond it, otherwise four.
            If Val(Str(Reg(5))) < 212 Then
                Reg10 = 10
            Else
                Reg10 = 4
            End If
            ' Reg(1) checksum is twice its length plus 7, plus each character code, minus 27, then
            ' scaled to four digits, so "AB" gives 18+65+66-27=122, then 1220.
            reg1 = 2 * (Len(Reg(1)) + 7)
            For i = 1 To Len(Reg(1))
                reg1 = reg1 + Asc(Mid(Reg(1), i, 1))
            Next i
            reg1 = reg1 - 27
            If reg1 < 10 Then reg1 = 10
            zerl = 4 - Len(reg1)
            If zerl > 0 Then reg1 = reg1 * (10 ^ (zerl))
            If Val(Str(Reg(3))) <> reg1 Then Vollversion = False : Exit Sub
            ' Each character code is weighted by its position, and the sum is scaled to five
            ' digits.
            reg2 = 3 * (Len(Reg(2)) + 89)
            For i = 1 To Len(Reg(2))
                reg2 = reg2 + (i * (Asc(Mid(Reg(2), i, 1))))
            Next i
            reg2 = reg2 + 457
            If reg2 < 100 Then reg2 = 100
            zerl = 5 - Len(reg2)
            If zerl > 0 Then reg2 = reg2 * (10 ^ (zerl))
            If Val(Str(Reg(4))) <> reg2 Then Vollversion = False : Exit Sub
            reg3 = Len(Reg(3))
            zerl = 3 - Len(reg3)
            If zerl > 0 Then reg3 = reg3 * (10 ^ (zerl))

            VersUpdateende = Val(Str(Reg(5))) + Reg10
            ' A Vers past the licensed limit falls back to test mode.
            If VersUpdateende < Vers Then
                prompt = "Sie arbeiten mit der Version " & Str(Vers) & "  . Sie haben nur ein Nutzungsrecht bis zur Version " & Str(VersUpdateende) & " .Daher ist eine Nutzung dieser neueren Version nicht mehr möglich. Das Programm wechselt in den Testmodus. Sie können aber eine aktuelle Version des Programms erwerben. Betätigen Sie dazu den Bestell-Button auf der Startbildschirmseite."
                reply = MsgBox(prompt, vbOKOnly, "OK")
                Vollversion = False
                Exit Sub
            End If

            reg30 = ""
            For i = 1 To 5
                reg31 = 66 + i * 2 + Mid(Reg(6), i, 1)
                reg31 = Chr(reg31)
                reg30 = reg30 & reg31
            Next i
            RX = ""
            For i = 1 To 5
                reg02 = Asc((Mid(reg30, i, 1))) + i
                RX = RX & Chr(reg02)
            Next i
            ' Str adds a leading space, so these take reg1's first digit and reg2's second digit.
            zerl2 = Mid(Str(reg1), 2, 1)
            zerl2 = zerl2 & RX
            zerl2 = zerl2 & Mid(Str(reg2), 3, 1)
            zerl2 = zerl2 & Mid(Reg(5), 3, 1)
            If Trim(zerl2) <> Trim(Reg(7)) Then Vollversion = False : Exit Sub
        Catch
            Vollversion = False
            FileClose(1)
        End Try
    End Sub
End Module
