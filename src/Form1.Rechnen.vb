Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Berechnung"

    ''' <summary>Writes a label and an amount (rounded to cents) into the result grid fg.</summary>
    Private Sub Ergebniszeile(ByVal Zeile As Integer, ByVal Spalte As Integer, ByVal Text As String, ByVal Betrag As Object)
        ' The label goes into column Spalte and the amount into the next column, so each call
        ' fills two adjacent cells of fg.
        fg(Zeile, Spalte) = Text
        ' Nothing leaves the amount cell empty instead of showing 0.
        If Betrag Is Nothing Then
            fg(Zeile, Spalte + 1) = Nothing
        Else
            ' AwayFromZero rounds halves up in size, so 0.125 shows as 0.13, where the default
            ' banker's rounding would give 0.12.
            fg(Zeile, Spalte + 1) = Math.Round(CDbl(Betrag), 2, MidpointRounding.AwayFromZero)
        End If
    End Sub

    ''' <summary>
    ''' Taxes of the corporation, of its shareholder and the total burden for the chosen year, into
    ''' the four areas of fg (see Ergebnisdarstellung).
    ''' </summary>
    Private Sub rechnen()
        Try
            leeren()
            ' Val reads the leading number of the year text. Text with no leading number yields 0,
            ' and then every year test below takes its earliest branch.
            Dim J As Integer = Val(combo1.Text)
            ' Splitting is on only for the second entry of combo2; any other selection counts as
            ' single assessment.
            Dim Splitting As Boolean = combo2.SelectedIndex = 1
            Dim r As Integer

            ' 53 rows give indices 0 to 52. The shareholder block ends at row 52 (29 + 23), so a
            ' larger block needs more rows here.
            fg.Rows.Count = 53
            ' Only rows 1 and up and columns 1 to 7 are cleared, so row 0 and column 0 keep their
            ' content between runs.
            For r = 1 To fg.Rows.Count - 1
                For c As Integer = 1 To 7
                    fg(r, c) = Nothing
                Next c
            Next r

            '******************************************** Gesellschaft
            Dim Gewinn As Double = Jahresüberschuss.Value + nabzBA.Value + KorrSteuern.Value - stfrErträge.Value + Bilanzkorrektur.Value

            'Zinsschranke (§ 4h EStG, § 8a KStG) ab 2008
            Dim Nettozins, Freigrenze, EBITDA, EBITDA30, Verrechenbar, NeuerEBITDAVortrag As Double
            ' zinsschranke is a form field, not a local. It is reset here so that years before
            ' 2008 add 0 and no value is left over from the previous run.
            zinsschranke = 0
            If J >= 2008 Then
                Nettozins = Zinsaufwand.Value + Zinsvortrag.Value - Zinsertrag.Value
                If J = 2008 Then Freigrenze = 1000000 Else Freigrenze = 3000000
                EBITDA = Gewinn + Zinsaufwand.Value - Zinsertrag.Value + Afa.Value
                ' Example: Gewinn 2,000,000, Zinsaufwand 5,000,000, no Zinsertrag and Afa
                ' 1,000,000 give an EBITDA of 8,000,000 and a 30 % share of 2,400,000.
                EBITDA30 = 0.3 * EBITDA
                If EBITDA30 < 0 Then EBITDA30 = 0
                Verrechenbar = EBITDA30 + EBITDA_Vortrag.Value
                ' Continuing the example for 2009 with no EBITDA_Vortrag: Nettozins 5,000,000
                ' reaches the 3,000,000 limit and exceeds 2,400,000, so 2,600,000 is added back to
                ' the profit.
                If Nettozins >= Freigrenze And Nettozins > Verrechenbar Then zinsschranke = Nettozins - Verrechenbar
                ' From 2010, the unused part of the 30 % becomes the new carryforward, but only
                ' when the limit is reached. In every other case it stays 0.
                If J >= 2010 And Nettozins >= Freigrenze And Nettozins < EBITDA30 Then NeuerEBITDAVortrag = EBITDA30 - Nettozins
            End If
            Dim GewinnvorGewSt As Double = Gewinn + zinsschranke

            'Gewerbesteuer der Gesellschaft
            Dim GewSt, Messbetrag, GewVerlustabzug As Double
            ' The trade income builds on the profit after the interest add-back, so the add-back
            ' also raises the trade tax.
            Dim Gewerbeertrag As Double = GewinnvorGewSt + Hinzu.Value - GesKürzung.Value
            ' GewSt, Messbetrag and GewVerlustabzug get no value anywhere else in this method, so
            ' the values shown below come from this call.
            Gewsteuer(J, 2, Gewerbeertrag, Hebesatz.Value, 2, GewSt, Gewverlustvortrag.Value, Messbetrag, GewVerlustabzug, 0, 0, 0)
            ' Up to 2007 the trade tax is a deductible expense.
            Dim zvE As Double = GewinnvorGewSt
            ' From 2008, the trade tax no longer reduces the corporation's taxable income.
            If J < 2008 Then zvE = GewinnvorGewSt - GewSt

            Dim Ausschüttung As Double
            ' Example: 40 % of a Jahresüberschuss of 100,000 gives a distribution of 40,000.
            ' Otherwise the entered euro amount is used as it is.
            If RadioButton1.Checked Then
                Ausschüttung = AusschüttungProz.Value * Jahresüberschuss.Value / 100
            Else
                Ausschüttung = AusschüttungEuro.Value
            End If

            Dim KSt, SoliKSt, KStVerlustabzug, Guthabenrest As Double
            KöSteuerberechnen(J, Ausschüttung, Jahresüberschuss.Value - GewSt, zvE, KöstVerlustvortrag.Value, Körperschaftsteuerguthaben.Value, KSt, SoliKSt, KStVerlustabzug, Guthabenrest)
            ' The corporation's burden is the sum of the three taxes. The advance payments are
            ' subtracted only in row 26.
            Dim SteuernGesellschaft As Double = KSt + SoliKSt + GewSt

            Ergebniszeile(2, 1, "Jahresüberschuss", Jahresüberschuss.Value)
            Ergebniszeile(3, 1, "+ nicht abzugsfähige Betriebsausgaben", nabzBA.Value)
            Ergebniszeile(4, 1, "+ Korrektur Steueraufwand", KorrSteuern.Value)
            Ergebniszeile(5, 1, "- steuerfreie Erträge", stfrErträge.Value)
            Ergebniszeile(6, 1, "+/- außerbilanzielle Korrekturen", Bilanzkorrektur.Value)
            Ergebniszeile(7, 1, "= maßgeblicher Gewinn", Gewinn)
            Ergebniszeile(8, 1, "+ nicht abziehbare Zinsen (Zinsschranke)", zinsschranke)
            Ergebniszeile(9, 1, "= Gewinn vor Gewerbesteuer", GewinnvorGewSt)
            Ergebniszeile(10, 1, "+ Hinzurechnungen § 8 GewStG", Hinzu.Value)
            Ergebniszeile(11, 1, "- Kürzungen § 9 GewStG", GesKürzung.Value)
            Ergebniszeile(12, 1, "= Gewerbeertrag", Gewerbeertrag)
            Ergebniszeile(13, 1, "- Verlustabzug Gewerbesteuer", GewVerlustabzug)
            Ergebniszeile(14, 1, "Gewerbesteuermessbetrag", Messbetrag)
            Ergebniszeile(15, 1, "Hebesatz in %", Hebesatz.Value)
            Ergebniszeile(16, 1, "Gewerbesteuer", GewSt)
            Ergebniszeile(17, 1, "zu versteuerndes Einkommen (vor Verlustabzug)", zvE)
            Ergebniszeile(18, 1, "- Verlustabzug Körperschaftsteuer", KStVerlustabzug)
            Ergebniszeile(19, 1, "Ausschüttung", Ausschüttung)
            Ergebniszeile(20, 1, "Körperschaftsteuer", KSt)
            Ergebniszeile(21, 1, "Solidaritätszuschlag", SoliKSt)
            Ergebniszeile(22, 1, "Steuern der Gesellschaft", SteuernGesellschaft)
            Ergebniszeile(23, 1, "- Vorauszahlungen Körperschaftsteuer", KöstVz.Value)
            Ergebniszeile(24, 1, "- Vorauszahlungen Solidaritätszuschlag", SoliVz.Value)
            Ergebniszeile(25, 1, "- Vorauszahlungen Gewerbesteuer", GewStVz.Value)
            ' A negative result means a refund.
            Ergebniszeile(26, 1, "= Nachzahlung (+) / Erstattung (-)", SteuernGesellschaft - KöstVz.Value - SoliVz.Value - GewStVz.Value)
            Ergebniszeile(27, 1, "Körperschaftsteuerguthaben (Rest)", Guthabenrest)
            ' The shareholder block starts two rows below Index1, leaving one blank row between
            ' the two blocks.
            Index1 = 27

            '******************************************** Gesellschafter
            DivKap.Value = Ausschüttung * Beteiligung.Value / 100

            ' DivKap read below is the shareholder's share of the distribution, just written back
            ' into the input control, so any entered value is replaced on each run. Example:
            ' 40,000 × 25 / 100 = 10,000.
            Dim KapTarif, Abgeltung, SoliAbgeltung, KiStAbgeltung As Double
            ' Choose counts from 1, hence the +1. Indices 0, 1 and 2 give rates of 0, 8 % and 9 %.
            Dim KiStSatz As Double = Choose(combo3.SelectedIndex + 1, 0, 0.08, 0.09)
            If J <= 2008 Then
                'Halbeinkünfteverfahren
                Dim Sparerfreibetrag As Double = If(J <= 2006, 1370, 750)
                If Splitting Then Sparerfreibetrag = 2 * Sparerfreibetrag
                ' Dividends and their costs count half. Interest and other capital income count in
                ' full.
                KapTarif = 0.5 * (DivKap.Value + DivÜbrige.Value) - 0.5 * (WKDivKap.Value + WKDiv.Value) _
                         + ZinsKap.Value + Zinsenübrige.Value - WKübrigeZinsen.Value + übrigeKSO.Value - WKübrigeKSO.Value
                ' The allowance only reduces a positive amount and never below 0. A negative
                ' amount passes through unchanged.
                If KapTarif > 0 Then KapTarif = Math.Max(0, KapTarif - Sparerfreibetrag)
            Else
                'Teileinkünfteverfahren und Abgeltungsteuer
                Dim Abgeltungserträge As Double = Zinsenübrige.Value + DivÜbrige.Value
                KapTarif = übrigeKSO.Value - WKübrigeKSO.Value
                ' Interest from the company goes to the tariff only at a holding of 10 % or more.
                ' Otherwise it joins the flat-rate income.
                If Beteiligung.Value >= 10 Then KapTarif = KapTarif + ZinsKap.Value Else Abgeltungserträge = Abgeltungserträge + ZinsKap.Value
                ' From 25 %, dividends and their costs count at 60 % under the tariff. Below that,
                ' the gross dividend is taxed at the flat rate with no deduction for costs.
                If Beteiligung.Value >= 25 Then KapTarif = KapTarif + 0.6 * DivKap.Value - 0.6 * WKDivKap.Value Else Abgeltungserträge = Abgeltungserträge + DivKap.Value
                Abgeltungserträge = Math.Max(0, Abgeltungserträge - If(Splitting, 1602, 801))
                ' Example: 10,000 of flat-rate income with a 9 % church rate gives 10,000 / 4.09 ≈
                ' 2,444.99. Without church tax it gives 10,000 / 4 = 2,500.
                Abgeltung = Abgeltungserträge / (4 + KiStSatz)
                KiStAbgeltung = Abgeltung * KiStSatz
                SoliAbgeltung = 0.055 * Abgeltung
            End If

            Dim Thesauriert As Double = 0
            If J >= 2008 Then Thesauriert = ThesRücklage.Value
            Dim SummeEinkünfte As Double = LuF.Value + GSE.Value + SArbeit.Value + NKap.Value + Nübrige.Value + KapTarif _
                                         + VuVKap.Value + VuVübrige.Value + sonstigeEinkünfte.Value - Thesauriert
            Dim NachSA As Double = SummeEinkünfte - SA.Value
            ' The loss carryforward is used only up to positive income. For example, 30,000 of
            ' income and a 50,000 carryforward use 30,000 and leave zvEGes at 0.
            Dim EStVerlustabzug As Double = Math.Min(EstVErlustvortrag.Value, Math.Max(0, NachSA))
            ' Int rounds down, so 12,345.67 becomes 12,345 and −0.5 becomes −1.
            Dim zvEGes As Double = Int(NachSA - EStVerlustabzug)

            Dim Tarif As Double = EStProgression(J, zvEGes, Splitting, Progeinkommen.Value)
            Dim Steuer34a As Double = 0
            ' Retained profit is taxed at 28.25 % and the post-taxation amount at 25 %, on top of
            ' the tariff tax.
            If J >= 2008 Then Steuer34a = 0.2825 * ThesRücklage.Value + 0.25 * Nachversteuerungsbetrag.Value
            Dim Ermäßigung35 As Double
            If J <= 2007 Then
                Ermäßigung35 = 1.8 * GSEMessbetrag.Value
            Else
                Ermäßigung35 = Math.Min(3.8 * GSEMessbetrag.Value, antGewSteu.Value)
            End If
            ' The cap at Tarif keeps the reduction from cutting into the Steuer34a part of ESt.
            If Ermäßigung35 > Tarif Then Ermäßigung35 = Tarif
            Dim ESt As Double = Tarif + Steuer34a - Ermäßigung35
            Dim SoliESt As Double = Soli(ESt, Splitting)
            Dim KiSt As Double = ESt * KiStSatz
            ' Each combo4 step caps church tax at a further 0.5 % of taxable income. Example: step
            ' 7 allows 3.5 % of 100,000, which is 3,500, so a computed 4,050 is cut to 3,500.
            If combo4.SelectedIndex > 0 And KiSt > combo4.SelectedIndex * 0.005 * zvEGes Then KiSt = combo4.SelectedIndex * 0.005 * zvEGes
            ' The flat-rate taxes are included here, so the shareholder total covers both regimes.
            Dim SteuernGesellschafter As Double = ESt + SoliESt + KiSt + Abgeltung + SoliAbgeltung + KiStAbgeltung

            ' r is 29, so this block fills rows 29 to 52.
            r = Index1 + 2
            Ergebniszeile(r, 1, "Einkünfte aus Land- und Forstwirtschaft", LuF.Value)
            Ergebniszeile(r + 1, 1, "Einkünfte aus Gewerbebetrieb", GSE.Value)
            Ergebniszeile(r + 2, 1, "Einkünfte aus selbständiger Arbeit", SArbeit.Value)
            Ergebniszeile(r + 3, 1, "Einkünfte aus nichtselbst. Arbeit (Gesellschaft)", NKap.Value)
            Ergebniszeile(r + 4, 1, "Einkünfte aus nichtselbst. Arbeit (übrige)", Nübrige.Value)
            Ergebniszeile(r + 5, 1, "Einkünfte aus Kapitalvermögen (Tarif)", KapTarif)
            Ergebniszeile(r + 6, 1, "Einkünfte aus Vermietung (Gesellschaft)", VuVKap.Value)
            Ergebniszeile(r + 7, 1, "Einkünfte aus Vermietung (übrige)", VuVübrige.Value)
            Ergebniszeile(r + 8, 1, "sonstige Einkünfte", sonstigeEinkünfte.Value)
            Ergebniszeile(r + 9, 1, "- nicht entnommener Gewinn § 34a EStG", Thesauriert)
            Ergebniszeile(r + 10, 1, "= Summe der Einkünfte", SummeEinkünfte)
            Ergebniszeile(r + 11, 1, "- Sonderausgaben", SA.Value)
            Ergebniszeile(r + 12, 1, "- Verlustabzug", EStVerlustabzug)
            Ergebniszeile(r + 13, 1, "= zu versteuerndes Einkommen", zvEGes)
            Ergebniszeile(r + 14, 1, "Einkommensteuer nach Tarif", Tarif)
            Ergebniszeile(r + 15, 1, "+ Steuer § 34a EStG", Steuer34a)
            Ergebniszeile(r + 16, 1, "- Steuerermäßigung § 35 EStG", Ermäßigung35)
            Ergebniszeile(r + 17, 1, "= Einkommensteuer", ESt)
            Ergebniszeile(r + 18, 1, "Solidaritätszuschlag", SoliESt)
            Ergebniszeile(r + 19, 1, "Kirchensteuer", KiSt)
            Ergebniszeile(r + 20, 1, "Abgeltungsteuer", Abgeltung)
            Ergebniszeile(r + 21, 1, "Solidaritätszuschlag auf Abgeltungsteuer", SoliAbgeltung)
            Ergebniszeile(r + 22, 1, "Kirchensteuer auf Abgeltungsteuer", KiStAbgeltung)
            Ergebniszeile(r + 23, 1, "Steuern des Gesellschafters", SteuernGesellschafter)
            index2 = r + 23

            '******************************************** Gesamtsteuerbelastung
            Dim Bemessung As Double = GewinnvorGewSt + Gesgehalt.Value + GesMiete.Value + GesZinsen.Value
            ' The overall burden is compared with the profit plus all payments to the shareholder,
            ' so a salary or rent shifted to the shareholder does not change the base.
            Dim Gesamt As Double = SteuernGesellschaft + SteuernGesellschafter
            ' The summary uses columns 4 and 5 and shares rows 20 to 36 with the company block in
            ' columns 1 and 2.
            Ergebniszeile(20, 4, "Gewinn vor Gewerbesteuer", GewinnvorGewSt)
            Ergebniszeile(21, 4, "+ Gesellschaftergehalt", Gesgehalt.Value)
            Ergebniszeile(22, 4, "+ Miete/Pacht an den Gesellschafter", GesMiete.Value)
            Ergebniszeile(23, 4, "+ Zinsen an den Gesellschafter", GesZinsen.Value)
            Ergebniszeile(24, 4, "= Bemessungsgrundlage", Bemessung)
            Ergebniszeile(26, 4, "Körperschaftsteuer", KSt)
            Ergebniszeile(27, 4, "Solidaritätszuschlag (Gesellschaft)", SoliKSt)
            Ergebniszeile(28, 4, "Gewerbesteuer", GewSt)
            Ergebniszeile(29, 4, "Steuern der Gesellschaft", SteuernGesellschaft)
            Ergebniszeile(31, 4, "Einkommen- und Abgeltungsteuer", ESt + Abgeltung)
            Ergebniszeile(32, 4, "Solidaritätszuschlag (Gesellschafter)", SoliESt + SoliAbgeltung)
            Ergebniszeile(33, 4, "Kirchensteuer", KiSt + KiStAbgeltung)
            Ergebniszeile(34, 4, "Steuern des Gesellschafters", SteuernGesellschafter)
            Ergebniszeile(35, 4, "Gesamtsteuerbelastung", Gesamt)
            ' The zero test avoids a division by zero. Example: 45,000 of total tax on a base of
            ' 150,000 shows 30.
            If Bemessung <> 0 Then Ergebniszeile(36, 4, "Gesamtsteuerbelastung in %", 100 * Gesamt / Bemessung) Else Ergebniszeile(36, 4, "Gesamtsteuerbelastung in %", 0)

            '******************************************** Zinsschranke
            Ergebniszeile(2, 6, "Zinsaufwand", Zinsaufwand.Value)
            Ergebniszeile(3, 6, "+ Zinsvortrag", Zinsvortrag.Value)
            Ergebniszeile(4, 6, "- Zinserträge", Zinsertrag.Value)
            Ergebniszeile(5, 6, "= Nettozinsaufwand", Nettozins)
            ' Before 2008 Freigrenze, Nettozins and the EBITDA values keep their default of 0, so
            ' this area shows zeros for those years.
            Ergebniszeile(6, 6, "Freigrenze", Freigrenze)
            Ergebniszeile(8, 6, "maßgeblicher Gewinn", Gewinn)
            Ergebniszeile(9, 6, "+ Zinsaufwand", Zinsaufwand.Value)
            Ergebniszeile(10, 6, "- Zinserträge", Zinsertrag.Value)
            Ergebniszeile(11, 6, "+ Abschreibungen", Afa.Value)
            Ergebniszeile(12, 6, "= steuerliches EBITDA", EBITDA)
            Ergebniszeile(13, 6, "davon 30 %", EBITDA30)
            Ergebniszeile(14, 6, "+ EBITDA-Vortrag", EBITDA_Vortrag.Value)
            Ergebniszeile(15, 6, "= verrechenbares EBITDA", Verrechenbar)
            Ergebniszeile(20, 6, "nicht abziehbare Zinsen", zinsschranke)
            Ergebniszeile(22, 6, "abziehbarer Nettozinsaufwand", Nettozins - zinsschranke)
            ' The new interest carryforward is exactly the interest that was not deductible this
            ' year.
            Ergebniszeile(24, 6, "neuer Zinsvortrag", zinsschranke)
            Ergebniszeile(25, 6, "neuer EBITDA-Vortrag", NeuerEBITDAVortrag)

            ' combo5 is reset to its first entry on each run, before the grid is laid out.
            combo5.SelectedIndex = 0
            Ergebnisdarstellung()
        Catch ex As Exception
            ' On an error the rows already written stay in fg. Only the status text reports the
            ' failure.
            TTs.Text = fehlertext
        End Try
    End Sub

#End Region

End Class
