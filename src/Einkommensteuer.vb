Module Einkommensteuer

    ''' <summary>
    ''' Einkommensteuer nach dem Tarif des § 32a EStG für das Jahr VJahr; zvE in vollen Euro,
    ''' die Steuer auf volle Euro abgerundet. Splitting: das Doppelte der Steuer auf die Hälfte.
    ''' </summary>
    Public Function EStTarif(ByVal VJahr, ByVal zvE, ByVal Splitting) As Double
        If Splitting Then Return 2 * EStTarif(VJahr, Int(zvE / 2), False)

        Dim x As Double = Int(zvE)
        Dim G, a, b, Z3, c, d, e, Ende3, f, Grenze5, h As Double
        'Grundfreibetrag G, Zone 2 (a*y + b)*y, Zone 3 (c*z + d)*z + e bis Ende3,
        'Zone 4 0,42x - f bis Grenze5, Zone 5 0,45x - h (2004: 45 % ab Zone 4, 2005/2006: nur 42 %)
        Select Case VJahr
            Case Is <= 2004
                G = 7664 : a = 793.1 : b = 1600 : Z3 = 12739 : c = 265.78 : d = 2405 : e = 1016 : Ende3 = 52151
                Grenze5 = 0 : h = 8845
            Case 2005, 2006
                G = 7664 : a = 883.74 : b = 1500 : Z3 = 12739 : c = 228.74 : d = 2397 : e = 989 : Ende3 = 52151
                f = 7914 : Grenze5 = Double.MaxValue
            Case 2007, 2008
                G = 7664 : a = 883.74 : b = 1500 : Z3 = 12739 : c = 228.74 : d = 2397 : e = 989 : Ende3 = 52151
                f = 7914 : Grenze5 = 250000 : h = 15414
            Case 2009
                G = 7834 : a = 939.68 : b = 1400 : Z3 = 13139 : c = 228.74 : d = 2397 : e = 1007 : Ende3 = 52551
                f = 8064 : Grenze5 = 250400 : h = 15576
            Case 2010, 2011, 2012
                G = 8004 : a = 912.17 : b = 1400 : Z3 = 13469 : c = 228.74 : d = 2397 : e = 1038 : Ende3 = 52881
                f = 8172 : Grenze5 = 250730 : h = 15694
            Case 2013
                G = 8130 : a = 933.7 : b = 1400 : Z3 = 13469 : c = 228.74 : d = 2397 : e = 1014 : Ende3 = 52881
                f = 8196 : Grenze5 = 250730 : h = 15718
            Case 2014
                G = 8354 : a = 974.58 : b = 1400 : Z3 = 13469 : c = 228.74 : d = 2397 : e = 971 : Ende3 = 52881
                f = 8239 : Grenze5 = 250730 : h = 15761
            Case 2015
                G = 8472 : a = 997.6 : b = 1400 : Z3 = 13469 : c = 228.74 : d = 2397 : e = 948.68 : Ende3 = 52881
                f = 8261.29 : Grenze5 = 250730 : h = 15783.19
            Case Else
                G = 8652 : a = 993.62 : b = 1400 : Z3 = 13669 : c = 225.4 : d = 2397 : e = 952.48 : Ende3 = 53665
                f = 8394.14 : Grenze5 = 254446 : h = 16027.52
        End Select
        Dim Steuer As Double
        If x <= G Then
            Steuer = 0
        ElseIf x <= Z3 Then
            Dim y As Double = (x - G) / 10000
            Steuer = (a * y + b) * y
        ElseIf x <= Ende3 Then
            Dim z As Double = (x - Z3) / 10000
            Steuer = (c * z + d) * z + e
        ElseIf x <= Grenze5 Then
            Steuer = 0.42 * x - f
        Else
            Steuer = 0.45 * x - h
        End If
        Return Int(Steuer)
    End Function

    ''' <summary>
    ''' Tarifliche Einkommensteuer mit Progressionsvorbehalt (§ 32b EStG): der Steuersatz auf
    ''' zvE + Progeinkommen wird auf das zvE angewandt.
    ''' </summary>
    Public Function EStProgression(ByVal VJahr, ByVal zvE, ByVal Splitting, ByVal Progeinkommen) As Double
        If Progeinkommen = 0 Then Return EStTarif(VJahr, zvE, Splitting)
        Dim Basis As Double = Int(zvE + Progeinkommen)
        If Basis <= 0 Or zvE <= 0 Then Return 0
        Return Int(zvE * EStTarif(VJahr, Basis, Splitting) / Basis)
    End Function

    ''' <summary>
    ''' Solidaritätszuschlag 5,5 % der Einkommensteuer; keiner bis 972 Euro (Splitting 1.944),
    ''' darüber höchstens 20 % des übersteigenden Betrags.
    ''' </summary>
    Public Function Soli(ByVal ESt, ByVal Splitting) As Double
        Dim Freigrenze As Double = If(Splitting, 1944, 972)
        If ESt <= Freigrenze Then Return 0
        Return Math.Min(0.055 * ESt, 0.2 * (ESt - Freigrenze))
    End Function

End Module
