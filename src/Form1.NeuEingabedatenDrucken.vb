' Resets the tax input form to a blank case, copies every input control into column 2 of the
' shared EG table, and prints the fg grid through a preview dialog. neu clears the document state
' (change flag, file name, dialog file name), zeroes the numeric inputs, restores combo and radio
' defaults and hides the result grid. Eingabedaten reads the same controls back into fixed EG
' rows, one row per control. The print button must call Druckformatierung before drucken, because
' drucken builds its header from docname and its footer from Fußzeile, both of which
' Druckformatierung sets.
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports System.Runtime.InteropServices.Marshal


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Puts the form into its new-document state, with no file name and the change flag cleared so
    ''' the next edit is tracked from here. Focus goes to GroupBox1 first, and the title is rebuilt
    ''' from the fixed prefix plus Programmname.
    ''' </summary>
    Private Sub neu()
        GroupBox1.Focus()
        Me.Text = "Kapitalgesellschaften" + Programmname
        datenänderung = False
        Dateiname = ""
        OpenFileDialog1.FileName = ""
        Try

            ' combo1 starts at index 12 while combo2, combo3, combo4 and combo10 start at index 0.
            combo1.SelectedIndex = 12

            Jahresüberschuss.Value = 0
            Gesgehalt.Value = 0
            GesMiete.Value = 0
            GesZinsen.Value = 0
            nabzBA.Value = 0
            stfrErträge.Value = 0
            Bilanzkorrektur.Value = 0
            Hinzu.Value = 0
            GesKürzung.Value = 0
            Gewverlustvortrag.Value = 0
            Hebesatz.Value = 0
            KöstVerlustvortrag.Value = 0
            Körperschaftsteuerguthaben.Value = 0
            AusschüttungProz.Value = 0
            AusschüttungEuro.Value = 0
            RadioButton1.Checked = True
            KöstVz.Value = 0
            KöstVorjahre.Value = 0
            SoliVz.Value = 0
            SoliVorjahre.Value = 0
            GewStVz.Value = 0
            GewStbis2007.Value = 0
            GewStab2008.Value = 0
            Zinsertrag.Value = 0
            Zinsaufwand.Value = 0
            Afa.Value = 0
            H1.Value = 0
            H2.Value = 0
            H3.Value = 0
            H4.Value = 0
            H5.Value = 0
            H6.Value = 0
            H7.Value = 0
            H8E.Value = 0
            sonstigeHinzu.Value = 0
            K1.Value = 0
            K1E.Value = 0
            K2E.Value = 0
            K3E.Value = 0
            K4E.Value = 0
            K5.Value = 0
            K5E.Value = 0
            K7E.Value = 0
            K8E.Value = 0
            HS1.Value = 0
            HS2.Value = 0
            HS3.Value = 0
            HS4.Value = 0
            HS5.Value = 0
            AL1.Value = 0
            AL2.Value = 0
            AL3.Value = 0
            AL4.Value = 0
            AL5.Value = 0
            VZ1.Value = 0
            VZ2.Value = 0
            VZ3.Value = 0
            VZ4.Value = 0
            VZ5.Value = 0
            GSE.Value = 0
            GSEMessbetrag.Value = 0
            SArbeit.Value = 0
            LuF.Value = 0
            ThesRücklage.Value = 0
            Nachversteuerungsbetrag.Value = 0
            DivKap.Value = 0
            DivÜbrige.Value = 0
            WKDiv.Value = 0
            übrigeKSO.Value = 0
            WKübrigeKSO.Value = 0
            VuVKap.Value = 0
            VuVübrige.Value = 0
            sonstigeEinkünfte.Value = 0
            SA.Value = 0
            combo2.SelectedIndex = 0
            combo3.SelectedIndex = 0
            EstVErlustvortrag.Value = 0
            ZinsKap.Value = 0
            NKap.Value = 0
            Nübrige.Value = 0
            combo4.SelectedIndex = 0
            HinzuII.Value = 0
            Proz1.Value = 0
            Proz2.Value = 0
            Proz3.Value = 0
            Proz4.Value = 0
            Proz5.Value = 0
            Proz6.Value = 0
            AL6.Value = 0
            VZ6.Value = 0
            Hebsatzzerlegung.Value = 0
            K5E.Value = 0
            KorrSteuern.Value = 0
            antGewSteu.Value = 0
            Zinsenübrige.Value = 0
            WKübrigeZinsen.Value = 0
            Progeinkommen.Value = 0
            combo10.SelectedIndex = 0
            GSEvorGewSt.Value = 0
            GewKorrektur.Value = 0
            HebsatzGSE.Value = 0
            ' BetGSE and Beteiligung start at 100, unlike the other numeric inputs, which start at
            ' 0.
            BetGSE.Value = 100
            Beteiligung.Value = 100
            WKDivKap.Value = 0
            Zinsvortrag.Value = 0

            EBITDA_Vortrag.Value = 0
            ' Both radio helpers run after rb3 and RadioButton1 are reset, so whatever they do
            ' depends on those defaults already being in place.
            rb3.Checked = True
            radioAuswahl()
            radioauswahl2()


            TTs.Text = ""
            fg.Visible = False
            combo5.Visible = False
            TabC.SelectedIndex = 0
        Catch ex As Exception
            TTs.Text = fehlertext
        End Try
        ' Repeated after the Try so that fg and combo5 are hidden even when a reset failed
        ' partway.
        fg.Visible = False
        combo5.Visible = False
    End Sub

    ''' <summary>
    ''' Snapshots the current inputs into column 2 of EG, keyed by row number, so that the row
    ''' numbers here form the layout that any reader of EG must match. Combo boxes are stored by
    ''' SelectedIndex rather than text.
    ''' </summary>
    Private Sub Eingabedaten()
        Try

            '*********************************************Eingabedaten in Tabelle schreiben

            EG(1, 2) = combo1.SelectedIndex
            EG(2, 2) = Jahresüberschuss.Value
            EG(3, 2) = Gesgehalt.Value
            EG(4, 2) = GesMiete.Value
            EG(5, 2) = GesZinsen.Value
            EG(6, 2) = nabzBA.Value
            EG(7, 2) = stfrErträge.Value
            EG(8, 2) = Bilanzkorrektur.Value
            EG(9, 2) = Hinzu.Value
            EG(10, 2) = GesKürzung.Value
            EG(11, 2) = Gewverlustvortrag.Value
            EG(12, 2) = Hebesatz.Value
            EG(13, 2) = KöstVerlustvortrag.Value
            EG(14, 2) = Körperschaftsteuerguthaben.Value
            EG(15, 2) = AusschüttungProz.Value
            EG(16, 2) = AusschüttungEuro.Value
            ' The RadioButton1 choice becomes a pair of rows: exactly one of rows 17 and 18 holds
            ' "1" and the other holds an empty string. For example, with RadioButton1 unchecked,
            ' row 17 is "" and row 18 is "1".
            If RadioButton1.Checked = True Then
                EG(17, 2) = "1"
                EG(18, 2) = ""
            Else
                EG(17, 2) = ""
                EG(18, 2) = "1"
            End If
            EG(19, 2) = KöstVz.Value
            EG(20, 2) = KöstVorjahre.Value
            EG(21, 2) = SoliVz.Value
            EG(22, 2) = SoliVorjahre.Value
            EG(23, 2) = GewStVz.Value
            EG(25, 2) = GewStbis2007.Value
            EG(26, 2) = GewStab2008.Value
            EG(27, 2) = Zinsertrag.Value
            EG(28, 2) = Zinsaufwand.Value
            EG(29, 2) = Afa.Value
            EG(30, 2) = H1.Value
            EG(31, 2) = H2.Value
            EG(32, 2) = H3.Value
            EG(33, 2) = H4.Value
            EG(34, 2) = H5.Value
            EG(35, 2) = H6.Value
            EG(36, 2) = H7.Value
            EG(37, 2) = H8E.Value
            EG(38, 2) = sonstigeHinzu.Value
            EG(39, 2) = K1.Value
            EG(40, 2) = K1E.Value
            EG(41, 2) = K2E.Value
            EG(42, 2) = K3E.Value
            EG(43, 2) = K4E.Value
            EG(44, 2) = K5.Value
            EG(45, 2) = K5E.Value
            EG(46, 2) = K7E.Value
            EG(47, 2) = K8E.Value
            EG(48, 2) = HS1.Value
            EG(49, 2) = HS2.Value
            EG(50, 2) = HS3.Value
            EG(51, 2) = HS4.Value
            EG(52, 2) = HS5.Value
            EG(53, 2) = AL1.Value
            EG(54, 2) = AL2.Value
            EG(55, 2) = AL3.Value
            EG(56, 2) = AL4.Value
            EG(57, 2) = AL5.Value
            EG(58, 2) = VZ1.Value
            EG(59, 2) = VZ2.Value
            EG(60, 2) = VZ3.Value
            EG(61, 2) = VZ4.Value
            EG(62, 2) = VZ5.Value
            EG(63, 2) = GSE.Value
            EG(64, 2) = GSEMessbetrag.Value
            EG(65, 2) = SArbeit.Value
            EG(66, 2) = LuF.Value
            EG(67, 2) = ThesRücklage.Value
            EG(68, 2) = Nachversteuerungsbetrag.Value
            EG(69, 2) = DivKap.Value
            EG(70, 2) = DivÜbrige.Value
            EG(71, 2) = WKDiv.Value
            EG(72, 2) = übrigeKSO.Value
            EG(73, 2) = WKübrigeKSO.Value
            EG(74, 2) = VuVKap.Value
            EG(75, 2) = VuVübrige.Value
            EG(76, 2) = sonstigeEinkünfte.Value
            EG(77, 2) = SA.Value
            EG(78, 2) = combo2.SelectedIndex
            EG(79, 2) = combo3.SelectedIndex
            EG(80, 2) = EstVErlustvortrag.Value
            EG(81, 2) = ZinsKap.Value
            EG(82, 2) = NKap.Value
            EG(83, 2) = Nübrige.Value
            EG(84, 2) = antGewSteu.Value
            EG(85, 2) = combo4.SelectedIndex
            EG(86, 2) = Zinsenübrige.Value
            EG(87, 2) = WKübrigeZinsen.Value
            EG(88, 2) = Progeinkommen.Value
            EG(89, 2) = combo10.SelectedIndex
            EG(90, 2) = GSEvorGewSt.Value
            EG(91, 2) = GewKorrektur.Value
            EG(92, 2) = HebsatzGSE.Value
            EG(93, 2) = BetGSE.Value
            EG(94, 2) = Beteiligung.Value
            EG(95, 2) = WKDivKap.Value

            ' rb3 is encoded the same way in rows 96 and 97, with "1" in 96 when rb3 is checked
            ' and "1" in 97 otherwise.
            If rb3.Checked = True Then
                EG(96, 2) = "1"
                EG(97, 2) = ""
            Else
                EG(96, 2) = ""
                EG(97, 2) = "1"
            End If

            EG(98, 2) = Zinsvortrag.Value
            EG(99, 2) = EBITDA_Vortrag.Value

        Catch ex As Exception
            TTs.Text = fehlertext
        End Try

    End Sub

    ''' <summary>
    ''' Order matters: Druckformatierung fills docname and Fußzeile, and drucken reads them.
    ''' </summary>
    Private Sub ToolStripButtonDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDrucken.Click

        Druckformatierung()
        drucken()


    End Sub

    ''' <summary>
    ''' Prints the fg grid with the C1FlexGrid print parameters, showing a maximized preview dialog
    ''' titled for the form.
    ''' </summary>
    Private Sub drucken()

        Try

            Dim oPD As System.Drawing.Printing.PrintDocument = fg.PrintParameters.PrintDocument
            Dim frmPrevDlg As System.Windows.Forms.Form = fg.PrintParameters.PrintPreviewDialog

            frmPrevDlg.Text = "Kapitalgesellschaften"
            frmPrevDlg.StartPosition = FormStartPosition.Manual
            frmPrevDlg.WindowState = FormWindowState.Maximized


            ' Moves the selection to the single top-left cell before printing.
            fg.Select(0, 0, 0, 0)

            fg.PrintParameters.HeaderFont = New Font("Tahoma", 12, FontStyle.Bold)

            ' PrintDocument margins are in hundredths of an inch, so a left margin of 50 is half
            ' an inch and a bottom margin of 180 is 1.8 inches, and the page is printed in
            ' portrait.
            With oPD.DefaultPageSettings
                .Margins.Left = 50
                .Margins.Bottom = 180
                .Landscape = False
            End With
            ' Kopfzeile is copied from docname and passed as both the document name and the page
            ' header.
            Kopfzeile = docname

            fg.PrintGrid(Kopfzeile, PrintGridFlags.ShowPreviewDialog, Kopfzeile, Fußzeile)


        Catch ex As System.Exception
            ' Any print or preview error is shown to the user in a message box rather than in TTs.
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Prepares the text used by drucken.
    ''' </summary>
    Private Sub Druckformatierung()
        Try
            docname = "Kapitalgesellschaften"
            ' The footer is Fußtext, a line feed, and today's date in the current culture's short
            ' date format ("d"), so it changes with the date the print is made.
            Fußzeile = Fußtext & vbLf & Format(Date.Now, "d")
        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub


End Class
