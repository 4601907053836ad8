' Recomputes the side calculations on this form whenever their inputs change. The year chosen in
' combo1 switches captions, percentage labels and which fields can be edited, and then reruns
' GSEBerechnen. The tab click handler and the LostFocus handlers rerun the calculation that
' belongs to a tab or field group. Each calculation reads the current control values, writes its
' totals back into other controls and keeps no state of its own. The year thresholds 2008 and 2010
' appear both in the year handler and in hinzurechnungA, so the Fak captions and the factors there
' must be changed together. Except in Einkünfteübernehmen, an exception is caught and shown by
' writing fehlertext to TTs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.SelectedIndexChanged
        Try
            ' Val returns 0 for text that does not start with a number, so an empty or non-numeric
            ' year takes this pre-2008 branch.
            If Val(combo1.Text) < 2008 Then
                Label53.Text = "Dauerschuldzinsen"
                Label52.Enabled = False
                Label50.Enabled = False
                Label43.Enabled = False
                ' These captions show the factors hinzurechnungA applies to H1 through H7 before
                ' 2008: 0.5, 0, 1, 1, 0.5, 0 and 0.
                Fak1.Text = "50 %"
                Fak2.Text = "0 %"
                Fak3.Text = "100 %"
                Fak4.Text = "100 %"
                Fak5.Text = "50 %"
                Fak6.Text = "0 %"
                Fak7.Text = "0 %"
                H2.Enabled = False
                H6.Enabled = False
                H7.Enabled = False
                H2.ReadOnly = True
                H6.ReadOnly = True
                H7.ReadOnly = True
                Label37.Visible = False
                Label48.Visible = False
                Label10.Enabled = False
                ThesRücklage.ReadOnly = True
                ThesRücklage.Enabled = False
                Label9.Enabled = False
                Nachversteuerungsbetrag.ReadOnly = True
                Nachversteuerungsbetrag.Enabled = False
                GroupBox14.Enabled = False
            Else
                Label53.Text = "Zinsaufwand"
                Label52.Enabled = True
                Label50.Enabled = True
                Label43.Enabled = True
                ' These match the factors hinzurechnungA applies from 2008 on: 1, 1, 1, 1, 0.2,
                ' then 0.65 or 0.5, then 0.25.
                Fak1.Text = "100 %"
                Fak2.Text = "100 %"
                Fak3.Text = "100 %"
                Fak4.Text = "100 %"
                Fak5.Text = "20 %"
                ' 2008 and 2009 show 65 % and 2010 onward shows 50 %, the same split
                ' hinzurechnungA uses for H6.
                If Val(combo1.Text) >= 2010 Then
                    Fak6.Text = "50 %"
                Else
                    Fak6.Text = "65 %"
                End If
                Fak7.Text = "25 %"
                H2.Enabled = True
                H6.Enabled = True
                H7.Enabled = True
                H2.ReadOnly = False
                H6.ReadOnly = False
                H7.ReadOnly = False
                Label37.Visible = True
                Label48.Visible = True
                Label10.Enabled = True
                ThesRücklage.Enabled = True
                ThesRücklage.ReadOnly = False
                Label9.Enabled = True
                Nachversteuerungsbetrag.ReadOnly = False
                Nachversteuerungsbetrag.Enabled = True
                GroupBox14.Enabled = True
            End If
            ' This uses its own threshold: Körperschaftsteuerguthaben can be edited only for years
            ' up to 2006.
            If Val(combo1.Text) <= 2006 Then
                Label8.Enabled = True
                Körperschaftsteuerguthaben.Enabled = True
                Körperschaftsteuerguthaben.ReadOnly = False
            Else
                Label8.Enabled = False
                Körperschaftsteuerguthaben.Enabled = False
                Körperschaftsteuerguthaben.ReadOnly = True
            End If
            If Val(combo1.Text) < 2009 Then
                Label88.Text = "übrige Zinseinnahmen"
                Label20.Text = "(übrige) Einnahmen Kapitalvermögen"
            Else
                Label88.Text = "übrige Zinseinnahmen (Abgeltungssteuer)"
                Label20.Text = "(übrige) Einnahmen Kapitalvermögen (Tarifbesteuerung)"
            End If
            ' There are three bands. 2008 disables rb3 and forces rb4 on. Later years enable both.
            ' Earlier years disable both and set Zinsvortrag and EBITDA_Vortrag to 0.
            If Val(combo1.Text) = 2008 Then
                rb3.Enabled = False
                rb4.Enabled = True
                rb4.Checked = True
            ElseIf Val(combo1.Text) > 2008 Then
                rb3.Enabled = True
                rb4.Enabled = True
            ElseIf Val(combo1.Text) <= 2008 Then
                rb3.Enabled = False
                rb4.Enabled = False
                Zinsvortrag.Value = 0
                EBITDA_Vortrag.Value = 0
            End If
            ' GSEBerechnen is rerun after every year change so its result follows the selected
            ' year.
            GSEBerechnen()
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub
    Private Sub tabc_click(ByVal sender As Object, ByVal e As EventArgs) Handles TabC.Click
        Try
            ' Tab 1 runs Steuerkorrektur, 3 runs hinzurechnungA, 4 runs Kürzen, 5 runs zerlegung
            ' and 6 runs Einkünfteübernehmen. Other tabs recalculate nothing.
            If TabC.SelectedIndex = 1 Then
                Steuerkorrektur()
            ElseIf TabC.SelectedIndex = 3 Then
                hinzurechnungA()
            ElseIf TabC.SelectedIndex = 4 Then
                Kürzen()
            ElseIf TabC.SelectedIndex = 5 Then
                zerlegung()
            ElseIf TabC.SelectedIndex = 6 Then
                Einkünfteübernehmen()
            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub
    Private Sub textbox_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HS1.LostFocus, HS2.LostFocus, HS3.LostFocus, HS4.LostFocus, HS5.LostFocus, VZ1.LostFocus, VZ2.LostFocus, VZ3.LostFocus, VZ4.LostFocus, VZ5.LostFocus, AL1.LostFocus, AL2.LostFocus, AL3.LostFocus, AL4.LostFocus, AL5.LostFocus
        zerlegung()
    End Sub
    Private Sub textboxF_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GewStVz.LostFocus, SoliVz.LostFocus, KöstVorjahre.LostFocus, KöstVz.LostFocus, GewStab2008.LostFocus, GewStbis2007.LostFocus, SoliVorjahre.LostFocus
        Steuerkorrektur()
    End Sub
    Private Sub textboxP_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GewKorrektur.LostFocus, GSEvorGewSt.LostFocus, HebsatzGSE.LostFocus, BetGSE.LostFocus
        GSEBerechnen()
    End Sub

    Private Sub zerlegung()

        Try
            leeren()
            Dim Summe As Double = 0.0
            AL6.Value = 0
            Proz6.Value = 0
            Hebsatzzerlegung.Value = 0
            ' ALrunden is called on all five values before the 1000 threshold is tested below.
            ALrunden(AL1.Value)
            ALrunden(AL2.Value)
            ALrunden(AL3.Value)
            ALrunden(AL4.Value)
            ALrunden(AL5.Value)
            ' Only values of at least 1000 count toward the total AL6. With AL1 = 3000, AL2 = 1000
            ' and AL3 = 500, AL6 is 4000.
            If AL1.Value >= 1000 Then AL6.Value = AL6.Value + AL1.Value
            If AL2.Value >= 1000 Then AL6.Value = AL6.Value + AL2.Value
            If AL3.Value >= 1000 Then AL6.Value = AL6.Value + AL3.Value
            If AL4.Value >= 1000 Then AL6.Value = AL6.Value + AL4.Value
            If AL5.Value >= 1000 Then AL6.Value = AL6.Value + AL5.Value

            ' VZ6 adds all five entries without any threshold.
            VZ6.Value = VZ1.Value + VZ2.Value + VZ3.Value + VZ4.Value + VZ5.Value

            ' This guard avoids dividing by zero. If no value reaches 1000, Proz6 and
            ' Hebsatzzerlegung stay 0.
            If AL6.Value > 0 Then
                If AL1.Value >= 1000 Then Proz1.Value = 100 * AL1.Value / AL6.Value
                If AL2.Value >= 1000 Then Proz2.Value = 100 * AL2.Value / AL6.Value
                If AL3.Value >= 1000 Then Proz3.Value = 100 * AL3.Value / AL6.Value
                If AL4.Value >= 1000 Then Proz4.Value = 100 * AL4.Value / AL6.Value
                If AL5.Value >= 1000 Then Proz5.Value = 100 * AL5.Value / AL6.Value
                Proz6.Value = 100
                Summe = 0
                ' The result is the average of HS weighted by share. With shares of 75 and 25 and
                ' HS1 = 400, HS2 = 300, the sum is 300 + 75 = 375.
                Summe = Summe + HS1.Value * Proz1.Value / 100
                Summe = Summe + HS2.Value * Proz2.Value / 100
                Summe = Summe + HS3.Value * Proz3.Value / 100
                Summe = Summe + HS4.Value * Proz4.Value / 100
                Summe = Summe + HS5.Value * Proz5.Value / 100
                Hebsatzzerlegung.Value = Summe
            End If
        Catch
            TTs.Text = fehlertext
        End Try

    End Sub

    Private Sub hinzurechnungA()
        Try
            leeren()
            ' From 2008 on, the weighted entries are summed, at most 100000 of the sum is set
            ' aside, and a quarter of the rest is added back.
            If Val(combo1.Text) >= 2008 Then
                H1E.Value = H1.Value
                H2E.Value = H2.Value
                H3E.Value = H3.Value
                H4E.Value = H4.Value
                H5E.Value = 0.2 * H5.Value
                If Val(combo1.Text) < 2010 Then
                    H6E.Value = 0.65 * H6.Value
                Else
                    H6E.Value = 0.5 * H6.Value
                End If
                H7E.Value = 0.25 * H7.Value
                SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value
                ' Example for 2010 or later: H1 = 150000 and H6 = 40000 give H6E = 20000 and a sum
                ' of 170000. That leaves Zwi1 = 70000 and HinzuI = 17500. A sum of 100000 or less
                ' gives Zwi1 = 0.
                If SummeH1.Value >= 100000 Then
                    Zinsfreibetrag.Value = 100000
                Else
                    Zinsfreibetrag.Value = SummeH1.Value
                End If
                Zwi1.Value = SummeH1.Value - Zinsfreibetrag.Value
                HinzuI.Value = 0.25 * Zwi1.Value
            Else
                ' Before 2008 there is no allowance, so HinzuI is the full weighted sum.
                H1E.Value = 0.5 * H1.Value
                H2E.Value = 0
                H3E.Value = H3.Value
                H4E.Value = H4.Value
                H5E.Value = 0.5 * H5.Value
                H6E.Value = 0
                H7E.Value = 0
                Zinsfreibetrag.Value = 0
                Zwi1.Value = 0
                SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value
                HinzuI.Value = SummeH1.Value
            End If
            ' H8E and sonstigeHinzu are entered directly and are added unweighted in every year.
            HinzuII.Value = HinzuI.Value + H8E.Value + sonstigeHinzu.Value

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub Kürzen()
        Try
            leeren()
            ' Only K1 is scaled; K1 = 100000 gives K1E = 1680. K2E to K4E, K7E and K8E are typed
            ' in directly.
            K1E.Value = 0.0168 * K1.Value
            ' K5 counts only before 2008; from 2008 on, K5E is forced to 0 whatever was entered.
            If Val(combo1.Text) >= 2008 Then
                K5E.Value = 0
            Else
                K5E.Value = K5.Value
            End If
            Kürzung.Value = K1E.Value + K2E.Value + K3E.Value + K4E.Value + K5E.Value + K7E.Value + K8E.Value
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub Steuerkorrektur()
        Try
            leeren()
            ' The corporate tax, Soli and GewStVz amounts are always summed.
            Dim Korr As Double = KöstVz.Value + KöstVorjahre.Value + SoliVz.Value + SoliVorjahre.Value + GewStVz.Value
            ' GewStab2008 joins the total only when the selected year is 2008 or later.
            If Val(Str(combo1.Text)) >= 2008 Then
                Korr = Korr + GewStab2008.Value
            End If
            KorrSteuern.Value = Korr
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub
    Private Sub textbox_lostfocusC(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1.LostFocus, K2E.LostFocus, K3E.LostFocus, K4E.LostFocus, K5.LostFocus, K7E.LostFocus, K8E.LostFocus
        Kürzen()
    End Sub
    ''' <summary>
    ''' Any edit to an H input, H8E or sonstigeHinzu reruns the whole add-back calculation, so
    ''' HinzuII stays current without switching tabs.
    ''' </summary>
    Private Sub textbox_lostfocusB(ByVal sender As Object, ByVal e As System.EventArgs) Handles H1.LostFocus, H2.LostFocus, H3.LostFocus, H4.LostFocus, H5.LostFocus, H6.LostFocus, H7.LostFocus, sonstigeHinzu.LostFocus, H8E.LostFocus
        hinzurechnungA()
    End Sub
    Private Sub textbox_lostfocusD(ByVal sender As Object, ByVal e As System.EventArgs) Handles GesZinsen.LostFocus, GesMiete.LostFocus, Gesgehalt.LostFocus
        Einkünfteübernehmen()
    End Sub
    ''' <summary>
    ''' This copies the three totals into the fields on tab 6. Unlike the other routines, it has no
    ''' error handler and does not call leeren.
    ''' </summary>
    Private Sub Einkünfteübernehmen()
        ZinsKap.Value = GesZinsen.Value
        VuVKap.Value = GesMiete.Value
        NKap.Value = Gesgehalt.Value
    End Sub
End Class
