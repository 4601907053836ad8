''' <summary>
''' Checks the tax calculation end to end by driving a live Form1. Each test starts the form with
''' Starte, sets input controls and runs Berechne, so the Form3 notice is accepted. It then reads
''' results back from the grid fg through Wert by row label. Some tests call EStTarif,
''' EStProgression and Soli directly, without a form. Later steps in a test reuse the inputs left by
''' earlier ones and set only the fields that change. The flag mistake is shared state, and the
''' assembly runs its tests one at a time.
''' </summary>
Public Class RechnenTests

    <Fact>
    Sub Gesellschaft2016()
        Dim f = Starte()
        f.Jahresüberschuss.Value = 100000
        f.nabzBA.Value = 5000
        f.KöstVz.Value = 10000
        f.SoliVz.Value = 550
        f.GewStVz.Value = 12000
        f.stfrErträge.Value = 2000
        f.Hinzu.Value = 10000
        f.GesKürzung.Value = 1550
        f.Hebesatz.Value = 400
        f.AusschüttungProz.Value = 50
        Berechne(f)
        ' Gewinn 100.000 + 5.000 + 22.550 - 2.000 = 125.550; Gewerbeertrag 134.000 * 3,5 % * 400 %.
        Assert.Equal(125550.0, Wert(f, "= maßgeblicher Gewinn"))
        Assert.Equal(4690.0, Wert(f, "Gewerbesteuermessbetrag"))
        Assert.Equal(18760.0, Wert(f, "Gewerbesteuer"))
        ' 15 % of the 125.550 Gewinn.
        Assert.Equal(18832.5, Wert(f, "Körperschaftsteuer"))
        ' 5,5 % of 18.832,50 is 1.035,7875, shown to the cent.
        Assert.Equal(1035.79, Wert(f, "Solidaritätszuschlag"))
        ' Gewerbesteuer, Körperschaftsteuer and Soli add up to 38.628,29; less the 22.550 prepaid,
        ' that gives 16.078,29.
        Assert.Equal(16078.29, Wert(f, "= Nachzahlung (+) / Erstattung (-)"))
        ' Ausschüttung 50.000 an den Gesellschafter (100 %): 60 % = 30.000 zu versteuern.
        Assert.Equal(50000.0, CDbl(f.DivKap.Value))
        ' The same 5.468 that TarifJeZone expects for 30.000 in 2016.
        Assert.Equal(5468.0, Wert(f, "= Einkommensteuer"))
        ' Column 4 holds the shareholder side: 5,5 % of 5.468 is 300,74, and the trailing 2
        ' compares to two decimals.
        Assert.Equal(300.74, Wert(f, "Solidaritätszuschlag (Gesellschafter)", 4), 2)
        Assert.Equal(38628.29 + 5468 + 300.74, Wert(f, "Gesamtsteuerbelastung", 4), 2)
        ' View 0 shows rows 20 to 36 of columns 4 and 5.
        Assert.Equal(0, f.combo5.SelectedIndex)
        Assert.True(f.fg.Visible)
        Assert.Equal(0, f.fg.Rows(16).Height)
        Assert.Equal(0, f.fg.Cols(2).Width)
        Assert.True(f.fg.Rows(35).Height > 0)
        ' Changing combo5 alone re-lays the grid, without a new Berechnen; hidden rows and columns
        ' have height or width 0.
        f.combo5.SelectedIndex = 2
        Assert.Equal(0, f.fg.Rows(20).Height)
        Assert.True(f.fg.Rows(46).Height > 0)
        f.Close()
    End Sub

    <Fact>
    Sub Gesellschaft2007MitGewerbesteuerAlsBetriebsausgabe()
        Dim f = Starte()
        f.combo1.Text = "2007"
        f.Jahresüberschuss.Value = 100000
        f.Hebesatz.Value = 400
        Berechne(f)
        ' Fixed point: (100.000 - 16.660) rounded to 83.300 * 5 % * 400 % = 16.660.
        Assert.Equal(16660.0, Wert(f, "Gewerbesteuer"))
        ' 100.000 less the 16.660 Gewerbesteuer.
        Assert.Equal(83340.0, Wert(f, "zu versteuerndes Einkommen (vor Verlustabzug)"))
        ' 25 % of 83.340.
        Assert.Equal(20835.0, Wert(f, "Körperschaftsteuer"))
        ' 5,5 % of 20.835 is 1.145,925; the tolerance accepts either cent it may be rounded to.
        Assert.Equal(1145.925, Wert(f, "Solidaritätszuschlag"), 0.0051)
        f.Close()
    End Sub

    <Fact>
    Sub ZinsschrankeUnterUndÜberDerFreigrenze()
        Dim f = Starte()
        f.Jahresüberschuss.Value = 1000000
        f.Zinsaufwand.Value = 3500000
        f.Zinsertrag.Value = 100000
        f.Afa.Value = 600000
        Berechne(f)
        ' NZ 3,4 Mio.; EBITDA 5 Mio., 30 % = 1,5 Mio.
        Assert.Equal(1900000.0, Wert(f, "nicht abziehbare Zinsen", 6))
        ' The 1 Mio. surplus plus the 1,9 Mio. added back.
        Assert.Equal(2900000.0, Wert(f, "= Gewinn vor Gewerbesteuer"))
        f.combo5.SelectedIndex = 3
        Assert.True(f.fg.Rows(20).Height > 0)
        ' View 3 shows row 20 and marks the disallowed interest yellow.
        Assert.Equal(Color.Yellow, f.fg.GetCellRange(20, 6, 20, 7).Style.BackColor)

        f.Zinsaufwand.Value = 2900000
        Berechne(f)
        ' Net interest is now 2,8 Mio., and 30 % of the 4,4 Mio. EBITDA would cover only 1,32
        ' Mio., so the zero comes from the Freigrenze.
        Assert.Equal(0.0, Wert(f, "nicht abziehbare Zinsen", 6))

        ' From 2010 the unused part of 30 % EBITDA is carried forward.
        f.Jahresüberschuss.Value = 10000000
        f.Zinsaufwand.Value = 3000000
        f.Zinsertrag.Value = 0
        f.Afa.Value = 0
        Berechne(f)
        ' EBITDA is 13 Mio.; its 30 %, 3,9 Mio., exceeds the 3 Mio. interest, and the 0,9 Mio.
        ' difference is carried.
        Assert.Equal(0.0, Wert(f, "nicht abziehbare Zinsen", 6))
        Assert.Equal(900000.0, Wert(f, "neuer EBITDA-Vortrag", 6))

        ' 2008: Freigrenze 1 Mio.
        f.combo1.Text = "2008"
        f.Jahresüberschuss.Value = 0
        f.Zinsaufwand.Value = 1200000
        Berechne(f)
        ' Zinsertrag and Afa stay 0 from the step before. The 1,2 Mio. is over the Freigrenze, so
        ' everything beyond 30 % of a 1,2 Mio. EBITDA (360.000) is disallowed: 840.000.
        Assert.Equal(1200000.0 - 0.3 * 1200000, Wert(f, "nicht abziehbare Zinsen", 6))
        f.Close()
    End Sub

    <Theory>
    <InlineData(2016, 8652, 0)>
    <InlineData(2016, 10000, 206)>
    <InlineData(2016, 30000, 5468)>
    <InlineData(2016, 100000, 33605)>
    <InlineData(2016, 300000, 118972)>
    <InlineData(2009, 10000, 347)>
    <InlineData(2009, 30000, 5698)>
    <InlineData(2009, 100000, 33936)>
    <InlineData(2009, 300000, 119424)>
    <InlineData(2004, 60000, 18155)>
    <InlineData(2006, 300000, 118086)>
    <InlineData(2007, 300000, 119586)>
    Sub TarifJeZone(ByVal jahr As Integer, ByVal zvE As Integer, ByVal steuer As Integer)
        ' False selects the single tariff; each row checks one income against one year's tariff,
        ' and 8.652 in 2016 gives 0.
        Assert.Equal(CDbl(steuer), EStTarif(jahr, zvE, False))
    End Sub

    <Fact>
    Sub SplittingUndProgressionsvorbehalt()
        ' With True, the 60.000 is taxed as two halves of 30.000 at 5.468 each.
        Assert.Equal(2 * 5468.0, EStTarif(2016, 60000, True))
        ' Rate of 100.000 (33.605) applied to 30.000.
        Assert.Equal(Int(30000 * 33605 / 100000), EStProgression(2016, 30000, False, 70000))
    End Sub

    <Fact>
    Sub SoliNullzoneUndÜbergang()
        ' 972 is the last tax without Soli. Above it, the smaller of 20 % of the excess and 5,5 %
        ' applies: 1.000 gives 5,60, while at 10.000 the 550 is smaller.
        Assert.Equal(0.0, Soli(972, False))
        Assert.Equal(5.6, Soli(1000, False), 6)
        Assert.Equal(550.0, Soli(10000, False), 6)
        ' With splitting, both limits double: 1.944 gives 0, and 2.000 gives 20 % of 56.
        Assert.Equal(0.0, Soli(1944, True))
        Assert.Equal(11.2, Soli(2000, True), 6)
    End Sub

    <Fact>
    Sub HalbeinkünfteGegenAbgeltungsteuer()
        Dim f = Starte()
        f.combo1.Text = "2008"
        f.Jahresüberschuss.Value = 40000
        f.RadioButton2.Checked = True
        f.AusschüttungEuro.Value = 40000
        f.Zinsenübrige.Value = 1000
        Berechne(f)
        ' Half of 40.000 plus 1.000 interest, less 750 Sparer-Freibetrag.
        Assert.Equal(20250.0, Wert(f, "Einkünfte aus Kapitalvermögen (Tarif)"))
        ' In 2008 the interest is taxed within the tariff, so there is no Abgeltungsteuer.
        Assert.Equal(0.0, Wert(f, "Abgeltungsteuer"))

        f.combo1.Text = "2009"
        Berechne(f)
        ' 60 % of 40.000 at the tariff; the interest less 801 at 25 %.
        Assert.Equal(24000.0, Wert(f, "Einkünfte aus Kapitalvermögen (Tarif)"))
        ' 1.000 less 801 is 199, and a quarter of that is 49,75.
        Assert.Equal(49.75, Wert(f, "Abgeltungsteuer"))

        ' Below 25 % the dividend bears the Abgeltungsteuer too.
        f.Beteiligung.Value = 20
        Berechne(f)
        ' 20 % of the 40.000 distribution is 8.000, which moves wholly into the Abgeltungsteuer.
        Assert.Equal(0.0, Wert(f, "Einkünfte aus Kapitalvermögen (Tarif)"))
        Assert.Equal((8000 + 1000 - 801) / 4, Wert(f, "Abgeltungsteuer"))
        f.Close()
    End Sub

    <Fact>
    Sub KirchensteuerMitKappung()
        Dim f = Starte()
        f.SArbeit.Value = 300000
        f.combo3.SelectedIndex = 2
        Berechne(f)
        Assert.Equal(10707.48, Wert(f, "Kirchensteuer"), 2)
        ' Index 7 of combo4 brings in the cap, lowering the church tax from 10.707,48.
        f.combo4.SelectedIndex = 7
        Berechne(f)
        ' 3,5 % of 300.000.
        Assert.Equal(10500.0, Wert(f, "Kirchensteuer"), 2)
        f.Close()
    End Sub

    <Fact>
    Sub SummenDerRegisterkartenUndÜbernehmen()
        Dim f = Starte()
        f.KöstVz.Value = 1000 : f.KöstVorjahre.Value = 200 : f.SoliVz.Value = 55
        f.SoliVorjahre.Value = 11 : f.GewStVz.Value = 700 : f.GewStab2008.Value = 300
        f.H1.Value = 300000 : f.H5.Value = 100000 : f.H6.Value = 100000 : f.H7.Value = 40000
        f.H8E.Value = 5000 : f.sonstigeHinzu.Value = 1000
        f.K1.Value = 100000 : f.K2E.Value = 500 : f.K5.Value = 1000
        f.AL1.Value = 30500 : f.AL2.Value = 10999 : f.AL3.Value = 800
        f.HS1.Value = 400 : f.HS2.Value = 300 : f.HS3.Value = 200
        Berechne(f)
        ' The six prepayment and earlier-year amounts add up to 2.266.
        Assert.Equal(2266.0, CDbl(f.KorrSteuern.Value))
        ' 380.000 less the 100.000 allowance, a quarter of it, plus 6.000.
        Assert.Equal(380000.0, CDbl(f.SummeH1.Value))
        Assert.Equal(76000.0, CDbl(f.HinzuII.Value))
        Assert.Equal(2180.0, CDbl(f.Kürzung.Value), 6)
        Assert.Equal(40000.0, CDbl(f.AL6.Value))
        ' Berechnen also fills the total fields on the tabs.
        Assert.Equal(375.0, CDbl(f.Hebsatzzerlegung.Value))
        ' A button clicks only on its shown tab.
        f.TabC.SelectedIndex = 3
        ' Button2 copies the Hinzurechnung total to Hinzu, Button3 the Kürzung to GesKürzung, and
        ' Button1 the rate to Hebesatz.
        f.Button2.PerformClick()
        f.TabC.SelectedIndex = 4
        f.Button3.PerformClick()
        f.TabC.SelectedIndex = 5
        f.Button1.PerformClick()
        Assert.Equal(76000.0, CDbl(f.Hinzu.Value))
        Assert.Equal(2180.0, CDbl(f.GesKürzung.Value), 6)
        Assert.Equal(375.0, CDbl(f.Hebesatz.Value))
        f.Close()
    End Sub

    <Fact>
    Sub JahreswahlSchaltetDieFelder()
        Dim f = Starte()
        f.combo1.Text = "2007"
        ' Setting combo1.Text alone resets labels and enabled states, without Berechnen.
        Assert.Equal("0 %", f.Fak6.Text)
        Assert.False(f.rb3.Enabled)
        Assert.False(f.ThesRücklage.Enabled)
        f.combo1.Text = "2008"
        Assert.Equal("65 %", f.Fak6.Text)
        ' 2008 checks rb4, while rb3 stays disabled until 2010.
        Assert.True(f.rb4.Checked)
        Assert.False(f.rb3.Enabled)
        f.combo1.Text = "2010"
        Assert.Equal("50 %", f.Fak6.Text)
        Assert.True(f.rb3.Enabled)
        Assert.True(f.ThesRücklage.Enabled)
        f.Close()
    End Sub

    <Fact>
    Sub EinkünfteAusGewerbebetriebVorUndAb2008()
        Dim f = Starte()
        f.GSEvorGewSt.Value = 100000
        f.HebsatzGSE.Value = 400
        f.BetGSE.Value = 50
        f.combo1.Text = "2007"
        ' Staffel: 48.000 at 1-4 % = 1.200, 18.900 at 5 %; (100.000 - 8.580) rounded to 91.400 - 24.500.
        Assert.Equal(2145.0 / 2, CDbl(f.GSEMessbetrag.Value))
        Assert.Equal(8580.0 / 2, CDbl(f.antGewSteu.Value))
        Assert.Equal((100000.0 - 8580) / 2, CDbl(f.GSE.Value))
        f.combo1.Text = "2016"
        ' 75.500 * 3,5 % = 2.642,50; * 400 % = 10.570.
        Assert.Equal(2642.5 / 2, CDbl(f.GSEMessbetrag.Value), 6)
        Assert.Equal(10570.0 / 2, CDbl(f.antGewSteu.Value))
        ' From 2016 the Gewerbesteuer is not deducted here, so this is half of the full 100.000.
        Assert.Equal(50000.0, CDbl(f.GSE.Value))
        f.Close()
    End Sub

    <Fact>
    Sub DatcheckHältFehleingabenAuf()
        Dim f = Starte()
        f.AusschüttungProz.Value = 150
        Berechne(f)
        ' The input check sets mistake and Berechnen stops, so fg stays hidden and the message
        ' shows in TTs.
        Assert.True(mistake)
        Assert.Equal("Ausschüttung kann maximal 100% betragen.", f.TTs.Text)
        Assert.False(f.fg.Visible)
        f.AusschüttungProz.Value = 100
        f.combo1.Text = "2008"
        f.GewStab2008.Value = 100
        Berechne(f)
        Assert.True(mistake)
        ' A GewStab2008 amount is refused for 2008, and the form switches to tab 1.
        Assert.Equal(1, f.TabC.SelectedIndex)
        Assert.False(f.fg.Visible)
        f.combo1.Text = "2009"
        ' The same amount passes once the year is 2009.
        Berechne(f)
        Assert.False(mistake)
        Assert.True(f.fg.Visible)
        f.Close()
    End Sub

End Class
