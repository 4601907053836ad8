' Validates and fills the form's input controls and wires the buttons that start the calculation.
' Clicking Berechnen shows Form3, then Datcheck calls leeren to give every blank input a default
' value before checking two cross-field rules. Datcheck reports the result through the shared
' mistake flag. Only if mistake stays False does Berechnen_Click run Steuerkorrektur,
' hinzurechnungA, Kürzen, zerlegung and rechnen in that order. Smaller buttons copy an
' intermediate result into its input field, and the radio buttons choose whether the distribution
' is entered as a percentage or in euros.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Input

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "DECLARATION"

#End Region


    ''' <summary>
    ''' Gives each listed input with an empty Text a Value, so the calculation steps never meet a
    ''' blank field. Most default to 0, but BetGSE, Beteiligung and WKDivKap default to 100. An
    ''' exception stops the remaining assignments, leaves those fields blank and only shows
    ''' fehlertext in TTs.
    ''' </summary>
    Private Sub leeren()
        Try
            If Jahresüberschuss.Text = "" Then Jahresüberschuss.Value = 0
            If Gesgehalt.Text = "" Then Gesgehalt.Value = 0
            If GesMiete.Text = "" Then GesMiete.Value = 0
            If GesZinsen.Text = "" Then GesZinsen.Value = 0
            If nabzBA.Text = "" Then nabzBA.Value = 0
            If stfrErträge.Text = "" Then stfrErträge.Value = 0
            If Bilanzkorrektur.Text = "" Then Bilanzkorrektur.Value = 0
            If Hinzu.Text = "" Then Hinzu.Value = 0
            If GesKürzung.Text = "" Then GesKürzung.Value = 0
            If Hebesatz.Text = "" Then Hebesatz.Value = 0
            If Gewverlustvortrag.Text = "" Then Gewverlustvortrag.Value = 0
            If KöstVerlustvortrag.Text = "" Then KöstVerlustvortrag.Value = 0
            If Körperschaftsteuerguthaben.Text = "" Then Körperschaftsteuerguthaben.Value = 0
            If AusschüttungProz.Text = "" Then AusschüttungProz.Value = 0
            If AusschüttungEuro.Text = "" Then AusschüttungEuro.Value = 0
            If Zinsertrag.Text = "" Then Zinsertrag.Value = 0
            If Zinsaufwand.Text = "" Then Zinsaufwand.Value = 0
            If Afa.Text = "" Then Afa.Value = 0
            If EstVErlustvortrag.Text = "" Then EstVErlustvortrag.Value = 0

            If DivKap.Text = "" Then DivKap.Value = 0
            If DivÜbrige.Text = "" Then DivÜbrige.Value = 0
            If WKDiv.Text = "" Then WKDiv.Value = 0
            If ZinsKap.Text = "" Then ZinsKap.Value = 0
            If Zinsenübrige.Text = "" Then Zinsenübrige.Value = 0
            If WKübrigeZinsen.Text = "" Then WKübrigeZinsen.Value = 0
            If übrigeKSO.Text = "" Then übrigeKSO.Value = 0
            If WKübrigeKSO.Text = "" Then WKübrigeKSO.Value = 0
            If GSE.Text = "" Then GSE.Value = 0
            If GSEMessbetrag.Text = "" Then GSEMessbetrag.Value = 0
            If antGewSteu.Text = "" Then antGewSteu.Value = 0
            If SArbeit.Text = "" Then SArbeit.Value = 0
            If LuF.Text = "" Then LuF.Value = 0
            If ThesRücklage.Text = "" Then ThesRücklage.Value = 0
            If Nachversteuerungsbetrag.Text = "" Then Nachversteuerungsbetrag.Value = 0
            If NKap.Text = "" Then NKap.Value = 0
            If Nübrige.Text = "" Then Nübrige.Value = 0
            If VuVKap.Text = "" Then VuVKap.Value = 0
            If VuVübrige.Text = "" Then VuVübrige.Value = 0
            If sonstigeEinkünfte.Text = "" Then sonstigeEinkünfte.Value = 0
            If SA.Text = "" Then SA.Value = 0
            If H1.Text = "" Then H1.Value = 0
            If H2.Text = "" Then H2.Value = 0
            If H3.Text = "" Then H3.Value = 0
            If H4.Text = "" Then H4.Value = 0
            If H5.Text = "" Then H5.Value = 0
            If H6.Text = "" Then H6.Value = 0
            If H7.Text = "" Then H7.Value = 0
            If H8E.Text = "" Then H8E.Value = 0
            If sonstigeHinzu.Text = "" Then sonstigeHinzu.Value = 0

            If K1.Text = "" Then K1.Value = 0
            If K2E.Text = "" Then K2E.Value = 0
            If K3E.Text = "" Then K3E.Value = 0
            If K4E.Text = "" Then K4E.Value = 0
            If K5.Text = "" Then K5.Value = 0
            If K5E.Text = "" Then K5E.Value = 0
            If K7E.Text = "" Then K7E.Value = 0
            If K8E.Text = "" Then K8E.Value = 0
            If HS1.Text = "" Then HS1.Value = 0
            If HS2.Text = "" Then HS2.Value = 0
            If HS3.Text = "" Then HS3.Value = 0
            If HS4.Text = "" Then HS4.Value = 0
            If HS5.Text = "" Then HS5.Value = 0
            If AL1.Text = "" Then AL1.Value = 0
            If AL2.Text = "" Then AL2.Value = 0
            If AL3.Text = "" Then AL3.Value = 0
            If AL4.Text = "" Then AL4.Value = 0
            If AL5.Text = "" Then AL5.Value = 0
            If VZ1.Text = "" Then VZ1.Value = 0
            If VZ2.Text = "" Then VZ2.Value = 0
            If VZ3.Text = "" Then VZ3.Value = 0
            If VZ4.Text = "" Then VZ4.Value = 0
            If VZ5.Text = "" Then VZ5.Value = 0
            If KorrSteuern.Text = "" Then KorrSteuern.Value = 0
            If KöstVz.Text = "" Then KöstVz.Value = 0
            If KöstVorjahre.Text = "" Then KöstVorjahre.Value = 0
            If SoliVz.Text = "" Then SoliVz.Value = 0
            If SoliVorjahre.Text = "" Then SoliVorjahre.Value = 0
            If GewStVz.Text = "" Then GewStVz.Value = 0
            If GewStbis2007.Text = "" Then GewStbis2007.Value = 0
            If GewStab2008.Text = "" Then GewStab2008.Value = 0
            If Progeinkommen.Text = "" Then Progeinkommen.Value = 0
            If GSEvorGewSt.Text = "" Then GSEvorGewSt.Value = 0
            If GewKorrektur.Text = "" Then GewKorrektur.Value = 0
            If HebsatzGSE.Text = "" Then HebsatzGSE.Value = 0
            ' These three default to 100 rather than 0, so a blank Beteiligung becomes 100.
            If BetGSE.Text = "" Then BetGSE.Value = 100
            If Beteiligung.Text = "" Then Beteiligung.Value = 100
            If WKDivKap.Text = "" Then WKDivKap.Value = 100
            If Zinsvortrag.Text = "" Then Zinsvortrag.Value = 0
            If EBITDA_Vortrag.Text = "" Then EBITDA_Vortrag.Value = 0

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Overwrites whatever the user typed in Hebesatz with the value shown in Hebsatzzerlegung.
        Hebesatz.Value = Hebsatzzerlegung.Value

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' hinzurechnungA runs first so that HinzuII holds a freshly computed value before it is
        ' copied into Hinzu.
        hinzurechnungA()
        Hinzu.Value = HinzuII.Value

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Kürzen runs first so that Kürzung is recomputed from the current inputs before it is
        ' copied into GesKürzung.
        Kürzen()
        GesKürzung.Value = Kürzung.Value
    End Sub
    ''' <summary>
    ''' Both radio buttons share this handler. After switching the input mode it marks the data as
    ''' changed and hides fg and combo5.
    ''' </summary>
    Private Sub radiobutton_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click, RadioButton1.Click
        radioAuswahl()
        datenänderung = True
        fg.Visible = False
        combo5.Visible = False

    End Sub
    ''' <summary>
    ''' Keeps exactly one of the two distribution fields editable: a checked RadioButton1 opens the
    ''' percentage field, and otherwise the euro field is open. A value already in the closed field
    ''' is left unchanged.
    ''' </summary>
    Private Sub radioAuswahl()
        Try
            If RadioButton1.Checked = True Then
                AusschüttungProz.Enabled = True
                AusschüttungProz.ReadOnly = False
                AusschüttungEuro.Enabled = False
                AusschüttungEuro.ReadOnly = True
            Else
                AusschüttungProz.Enabled = False
                AusschüttungProz.ReadOnly = True
                AusschüttungEuro.Enabled = True
                AusschüttungEuro.ReadOnly = False
            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    ''' <summary>
    ''' Each check that fails colors its field, writes a message to TTs, switches TabC to that
    ''' field's tab, focuses the field and returns. As a result, only the first failing rule is
    ''' reported. A passing check resets its field's color, which clears a highlight left by an
    ''' earlier failure.
    ''' </summary>
    Private Sub Datcheck()
        Try
            leeren()
            ' The flag is reset before the checks so that a failure from an earlier click does not
            ' block a corrected run.
            mistake = False

            If GewStab2008.Text = "" Then GewStab2008.Value = 0
            ' combo1.Text is compared with a number, so VB converts the text implicitly. With
            ' "2008" and a nonzero GewStab2008 the rule fails, while "2009" passes. Text that is
            ' not numeric throws and ends in the Catch block.
            If combo1.Text < 2009 And GewStab2008.Value <> 0 Then
                GewStab2008.BackColor = Color.FromArgb(255, 160, 122)
                mistake = True
                TTs.Text = "Gewerbesteuer Vorjahre (ab 2008) kann es frühestens im Jahre 2009 geben."
                TabC.SelectedIndex = 1
                GewStab2008.Focus()
                Exit Sub
            Else
                GewStab2008.BackColor = System.Drawing.Color.Empty
            End If
            If AusschüttungProz.Text = "" Then AusschüttungProz.Value = 0
            ' The 100% cap applies only in percentage mode. For example, 120 fails while
            ' RadioButton1 is checked, but passes in euro mode.
            If RadioButton1.Checked And AusschüttungProz.Value > 100 Then
                AusschüttungProz.BackColor = Color.FromArgb(255, 160, 122)
                mistake = True
                TTs.Text = "Ausschüttung kann maximal 100% betragen."
                TabC.SelectedIndex = 0
                AusschüttungProz.Focus()
                Exit Sub
            Else
                AusschüttungProz.BackColor = System.Drawing.Color.Empty
            End If

        Catch
            ' An exception during checking counts as a validation failure, so Berechnen_Click
            ' skips the calculation.
            mistake = True
            TTs.Text = fehlertext
        End Try

    End Sub


    Private Sub Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Berechnen.Click
        ' ShowDialog is modal, so validation starts only after Form3 is closed.
        Form3.ShowDialog()
        GroupBox15.Select()
        Datcheck()

        ' The calculation steps below run only when Datcheck passed. By then leeren has filled
        ' every blank input, and the steps always run in this order.
        If mistake = True Then Exit Sub
        Steuerkorrektur()
        hinzurechnungA()
        Kürzen()
        zerlegung()
        rechnen()

    End Sub

    Private Sub Vergleichsrechnung()
    End Sub


End Class
