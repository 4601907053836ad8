' Computes corporation tax and solidarity surcharge for one year and returns them, with the
' remaining loss carryforward and credit, through ByRef arguments. The carryforward usable against
' zVe is limited first. The rest forms the tax base, which is taxed at a rate chosen by year, and
' the surcharge is taken on that tax. Last, part of Köstguthaben, bounded by the distribution, is
' deducted from the tax.
Imports System.Drawing.Printing


Module Körperschaftsteuer


    ''' <summary>
    ''' Example for 2005: zVe = 2000000 and a carryforward of 5000000 allow 1600000, leaving a base
    ''' of 400000. That gives tax of 100000 and surcharge of 5500. A negative Ausschüttung is set to
    ''' 0 and written back to the caller.
    ''' </summary>
    Public Sub KöSteuerberechnen(ByVal VJahr, ByRef Ausschüttung, ByVal JünachGewerbeSteuer, ByVal zVe, ByVal Köstverlustvortrag, ByVal Köstguthaben, ByRef Körperschaftsteuer, ByRef Solizuschlag, ByRef NVerlustvortrag, ByRef Köstguthabenrest)

        'Gesetzliche Höhe des Körperschaftsteuersatzes
        '2003        = 26,5 %
        '2004-2007   = 25 %
        'ab 2008     = 15 %

        'Ermittlung neuer Verlustvortrag
        NVerlustvortrag = 0
        If VJahr < 2004 Then
            If zVe > 0 Then
                If Köstverlustvortrag > zVe Then
                    NVerlustvortrag = zVe
                Else
                    NVerlustvortrag = Köstverlustvortrag
                End If
            Else
                NVerlustvortrag = 0
            End If
        Else
            If zVe > 0 Then
                Dim FixBetrag
                FixBetrag = 1000000
                If zVe <= FixBetrag Then
                    NVerlustvortrag = zVe
                    If NVerlustvortrag > Köstverlustvortrag Then NVerlustvortrag = Köstverlustvortrag
                Else
                    ' Above 1000000, only 60 % of the excess can be offset. The result is never
                    ' more than the carryforward held.
                    NVerlustvortrag = FixBetrag + (0.6 * (zVe - FixBetrag))
                    If NVerlustvortrag > Köstverlustvortrag Then NVerlustvortrag = Köstverlustvortrag
                End If
            Else
                NVerlustvortrag = 0
            End If
        End If
        If Köstverlustvortrag < NVerlustvortrag Then NVerlustvortrag = Köstverlustvortrag


        'Bemessungsgrundlage Körperschaftsteuer 
        'Term berechnen für BGrund
        Dim BGrund
        BGrund = zVe - NVerlustvortrag

        'KöstSatz berechnen
        Dim KöstSatz As Double
        Dim SolizSatz As Double

        If VJahr = 2003 Then
            KöstSatz = 0.265
        ElseIf VJahr <> 2003 And VJahr < 2008 Then
            KöstSatz = 0.25
        ElseIf VJahr >= 2008 Then
            KöstSatz = 0.15
        End If

        'SolizSatz berechnen
        If VJahr >= 1998 Then
            SolizSatz = 0.055
        ElseIf VJahr < 1998 And VJahr > 1994 Then
            SolizSatz = 0.075
        Else
            SolizSatz = 0
        End If

        'KSt und Soliz berechnen
        If BGrund > 0 Then
            Körperschaftsteuer = BGrund * KöstSatz
            Solizuschlag = Körperschaftsteuer * SolizSatz
        Else
            Körperschaftsteuer = 0
            Solizuschlag = 0
        End If


        Dim t As Integer, Solizjahr As Double ' welche Solizhöhe verursacht die Marginalausschüttung (maximal 5,5%
        Dim Marg As Double
        ' Marg is the smallest of one sixth of the distribution, Köstguthaben / (2020 - VJahr) and
        ' Köstguthaben. For 2006, a credit of 140000 and a distribution of 60000 give 10000. It is
        ' 0 for 2003 to 2005 and from 2007.
        For t = 1 To 10
            If Ausschüttung < 0 Then Ausschüttung = 0
            '1/6 der Ausschüttung
            Marg = (1 / 6) * Ausschüttung
            If (VJahr >= 2003 And VJahr <= 2005) Or VJahr > 2006 Then
                Marg = 0
            ElseIf VJahr > 2019 Then
                Marg = 0
            Else
                Solizjahr = Köstguthaben / (2020 - VJahr)
                If Marg > Solizjahr Then
                    Marg = Solizjahr
                End If
            End If
            If Marg > Köstguthaben Then
                Marg = Köstguthaben
            End If
        Next t
        ' The deduction is applied even when the tax is 0, so the tax can fall below zero. The
        ' surcharge is then recomputed from the reduced tax.
        Körperschaftsteuer = Körperschaftsteuer - (Marg)

        Solizuschlag = Körperschaftsteuer * SolizSatz
        Köstguthabenrest = Köstguthaben - (Marg)


    End Sub

End Module
