Module Gewerbesteuer

    ''' <summary>
    ''' Gewerbesteuer nach GewStG. Rechtsform 1 = Einzelunternehmen/Personengesellschaft
    ''' (Freibetrag 24.500, Staffel bis 2007), 2 = Kapitalgesellschaft. Messbetrag, Verlustabzug,
    ''' GerundeterErtrag, Freibetrag und Steuermesszahl gehen an den Aufrufer zurück.
    ''' </summary>
    Public Sub Gewsteuer(ByVal VJahr, ByVal Rechtsform, ByVal Gewerbeertrag, ByVal Hebesatz, ByVal Stellen, ByRef Gewerbesteuer, ByVal Verlustvortrag, ByRef Messbetrag, ByRef Verlustabzug, ByRef GerundeterErtrag, ByRef Freibetrag, ByRef Steuermesszahl)

        Dim t As Integer, Vorher As Double
        Gewerbesteuer = 0
        ' Bis 2007 ist die Gewerbesteuer bei sich selbst abziehbar: die Rechnung wird auf
        ' Gewerbeertrag - Gewerbesteuer wiederholt, bis sich die Steuer nicht mehr ändert.
        For t = 1 To 100
            Vorher = Gewerbesteuer
            Dim Ertrag As Double = Gewerbeertrag
            If VJahr < 2008 Then Ertrag = Gewerbeertrag - Vorher

            'Verlustabzug (§ 10a GewStG): bis 1 Mio. voll, darüber 60 % des übersteigenden Betrags
            If Ertrag > 0 Then
                If Ertrag <= 1000000 Then
                    Verlustabzug = Ertrag
                Else
                    Verlustabzug = 1000000 + 0.6 * (Ertrag - 1000000)
                End If
                If Verlustabzug > Verlustvortrag Then Verlustabzug = Verlustvortrag
            Else
                Verlustabzug = 0
            End If

            'Abrunden auf volle 100 Euro, Freibetrag abziehen
            If Rechtsform = 1 Then Freibetrag = 24500 Else Freibetrag = 0
            GerundeterErtrag = Int((Ertrag - Verlustabzug) / 100) * 100 - Freibetrag
            If GerundeterErtrag < 0 Then GerundeterErtrag = 0

            'Steuermesszahl: ab 2008 3,5 %; bis 2007 5 %, für Rechtsform 1 in Stufen von 12.000 Euro
            If VJahr >= 2008 Then
                Messbetrag = GerundeterErtrag * 0.035
            ElseIf Rechtsform = 2 Then
                Messbetrag = GerundeterErtrag * 0.05
            Else
                Dim Stufe As Integer, Rest As Double = GerundeterErtrag
                Messbetrag = 0
                For Stufe = 1 To 4
                    Dim Teil As Double = Math.Min(Rest, 12000)
                    Messbetrag = Messbetrag + Teil * Stufe / 100
                    Rest = Rest - Teil
                Next Stufe
                Messbetrag = Messbetrag + Rest * 0.05
            End If
            If GerundeterErtrag > 0 Then
                Steuermesszahl = Messbetrag / GerundeterErtrag
            ElseIf VJahr >= 2008 Then
                Steuermesszahl = 0.035
            Else
                Steuermesszahl = 0.05
            End If

            Gewerbesteuer = Math.Round(Messbetrag * Hebesatz / 100, Stellen)
            If VJahr >= 2008 Or Gewerbesteuer = Vorher Then Exit For
        Next t

    End Sub

    ''' <summary>
    ''' Rundet die Arbeitslöhne für die Zerlegung auf volle 1.000 Euro ab (§ 29 Abs. 3 GewStG).
    ''' </summary>
    Public Sub ALrunden(ByRef Arbeitslohn)
        Arbeitslohn = Int(Arbeitslohn / 1000) * 1000
    End Sub

End Module
