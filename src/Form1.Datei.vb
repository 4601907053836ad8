' Keeps a tax case in the grid EG and moves it between the form's input controls and a
' comma-separated .KSt file. öffnen loads the file into EG, copies each row's column-2 cell into
' one control, and refreshes the radio-dependent parts of the form. speichern fills EG from the
' fields and writes it back to disk. speichernUnter asks for a name and calls speichern. The
' routines share Dateiname (the current file), datenänderung (unsaved changes) and abbruch (the
' user cancelled the save dialog).
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports C1.C1Excel
Imports System.Math
Imports C1.Win.C1Input
Imports C1.C1Pdf
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a .KSt file into the form; the row number of each cell is the only link to its
    ''' control, so inserting or moving a row shifts every later field.
    ''' </summary>
    Private Sub öffnen()
        Try
            OpenFileDialog1.Filter = "(*.KSt)|*.KSt"

            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ' The grid loads before Dateiname changes, so if LoadGrid throws, Dateiname still
                ' holds the previous name and the Catch leaves the form alone, unless that same
                ' file was already open.
                EG.LoadGrid(OpenFileDialog1.FileName, FileFormatEnum.TextComma, FileFlags.AsDisplayed)
                Dateiname = OpenFileDialog1.FileName
                Me.Text = "Kapitalgesellschaften" & Programmname & "     " & Dateiname
                TTs.Text = Dateiname
                ' Shows the first tab after a load, whichever tab was open before.
                TabC.SelectedIndex = 0


                ' Unlike the guarded fields, CByte throws on an empty or non-numeric cell or a
                ' value above 255. An index beyond the list also throws. The load then fails and
                ' the form starts anew.
                combo1.SelectedIndex = CByte(EG(1, 2))

                ' A blank cell skips the assignment and leaves the control's current value. For
                ' example, an empty EG(2, 2) keeps whatever Jahresüberschuss held before the load.
                ' A filled cell goes through VB's implicit conversion into Value.
                If EG(2, 2) <> "" Then Jahresüberschuss.Value = EG(2, 2)
                If EG(3, 2) <> "" Then Gesgehalt.Value = EG(3, 2)
                If EG(4, 2) <> "" Then GesMiete.Value = EG(4, 2)
                If EG(5, 2) <> "" Then GesZinsen.Value = EG(5, 2)
                If EG(6, 2) <> "" Then nabzBA.Value = EG(6, 2)
                If EG(7, 2) <> "" Then stfrErträge.Value = EG(7, 2)
                If EG(8, 2) <> "" Then Bilanzkorrektur.Value = EG(8, 2)
                If EG(9, 2) <> "" Then Hinzu.Value = EG(9, 2)
                If EG(10, 2) <> "" Then GesKürzung.Value = EG(10, 2)
                If EG(11, 2) <> "" Then Gewverlustvortrag.Value = EG(11, 2)
                If EG(12, 2) <> "" Then Hebesatz.Value = EG(12, 2)
                If EG(13, 2) <> "" Then KöstVerlustvortrag.Value = EG(13, 2)
                If EG(14, 2) <> "" Then Körperschaftsteuerguthaben.Value = EG(14, 2)
                If EG(15, 2) <> "" Then AusschüttungProz.Value = EG(15, 2)
                If EG(16, 2) <> "" Then AusschüttungEuro.Value = EG(16, 2)
                ' For the radio buttons only emptiness counts: any text in the cell checks the
                ' button, whatever it says, and an empty cell leaves the button as it was.
                If EG(17, 2) <> "" Then RadioButton1.Checked = True
                If EG(18, 2) <> "" Then RadioButton2.Checked = True

                If EG(19, 2) <> "" Then KöstVz.Value = EG(19, 2)
                If EG(20, 2) <> "" Then KöstVorjahre.Value = EG(20, 2)
                If EG(21, 2) <> "" Then SoliVz.Value = EG(21, 2)
                If EG(22, 2) <> "" Then SoliVorjahre.Value = EG(22, 2)
                If EG(23, 2) <> "" Then GewStVz.Value = EG(23, 2)

                If EG(25, 2) <> "" Then GewStbis2007.Value = EG(25, 2) 'GewStbis2007
                If EG(26, 2) <> "" Then GewStab2008.Value = EG(26, 2)  'GewStab2008
                If EG(27, 2) <> "" Then Zinsertrag.Value = EG(27, 2)
                If EG(28, 2) <> "" Then Zinsaufwand.Value = EG(28, 2)
                If EG(29, 2) <> "" Then Afa.Value = EG(29, 2)
                If EG(30, 2) <> "" Then H1.Value = EG(30, 2)
                If EG(31, 2) <> "" Then H2.Value = EG(31, 2)
                If EG(32, 2) <> "" Then H3.Value = EG(32, 2)
                If EG(33, 2) <> "" Then H4.Value = EG(33, 2)
                If EG(34, 2) <> "" Then H5.Value = EG(34, 2)
                If EG(35, 2) <> "" Then H6.Value = EG(35, 2)
                If EG(36, 2) <> "" Then H7.Value = EG(36, 2)
                If EG(37, 2) <> "" Then H8E.Value = EG(37, 2)
                If EG(38, 2) <> "" Then sonstigeHinzu.Value = EG(38, 2)
                If EG(39, 2) <> "" Then K1.Value = EG(39, 2)
                If EG(40, 2) <> "" Then K1E.Value = EG(40, 2)
                If EG(41, 2) <> "" Then K2E.Value = EG(41, 2)
                If EG(42, 2) <> "" Then K3E.Value = EG(42, 2)
                If EG(43, 2) <> "" Then K4E.Value = EG(43, 2)
                If EG(44, 2) <> "" Then K5.Value = EG(44, 2)
                If EG(45, 2) <> "" Then K5E.Value = EG(45, 2)
                If EG(46, 2) <> "" Then K7E.Value = EG(46, 2)
                If EG(47, 2) <> "" Then K8E.Value = EG(47, 2)
                If EG(48, 2) <> "" Then HS1.Value = EG(48, 2)
                If EG(49, 2) <> "" Then HS2.Value = EG(49, 2)
                If EG(50, 2) <> "" Then HS3.Value = EG(50, 2)
                If EG(51, 2) <> "" Then HS4.Value = EG(51, 2)
                If EG(52, 2) <> "" Then HS5.Value = EG(52, 2)
                If EG(53, 2) <> "" Then AL1.Value = EG(53, 2)
                If EG(54, 2) <> "" Then AL2.Value = EG(54, 2)
                If EG(55, 2) <> "" Then AL3.Value = EG(55, 2)
                If EG(56, 2) <> "" Then AL4.Value = EG(56, 2)
                If EG(57, 2) <> "" Then AL5.Value = EG(57, 2)
                If EG(58, 2) <> "" Then VZ1.Value = EG(58, 2)
                If EG(59, 2) <> "" Then VZ2.Value = EG(59, 2)
                If EG(60, 2) <> "" Then VZ3.Value = EG(60, 2)
                If EG(61, 2) <> "" Then VZ4.Value = EG(61, 2)
                If EG(62, 2) <> "" Then VZ5.Value = EG(62, 2)
                If EG(63, 2) <> "" Then GSE.Value = EG(63, 2)
                If EG(64, 2) <> "" Then GSEMessbetrag.Value = EG(64, 2)

                If EG(65, 2) <> "" Then SArbeit.Value = EG(65, 2)
                If EG(66, 2) <> "" Then LuF.Value = EG(66, 2)
                If EG(67, 2) <> "" Then ThesRücklage.Value = EG(67, 2)
                If EG(68, 2) <> "" Then Nachversteuerungsbetrag.Value = EG(68, 2)

                If EG(69, 2) <> "" Then DivKap.Value = EG(69, 2)
                If EG(70, 2) <> "" Then DivÜbrige.Value = EG(70, 2)
                If EG(71, 2) <> "" Then WKDiv.Value = EG(71, 2)
                If EG(72, 2) <> "" Then übrigeKSO.Value = EG(72, 2)
                If EG(73, 2) <> "" Then WKübrigeKSO.Value = EG(73, 2)
                If EG(74, 2) <> "" Then VuVKap.Value = EG(74, 2)
                If EG(75, 2) <> "" Then VuVübrige.Value = EG(75, 2)
                If EG(76, 2) <> "" Then sonstigeEinkünfte.Value = EG(76, 2)
                If EG(77, 2) <> "" Then SA.Value = EG(77, 2)

                ' These combos use the same unguarded CByte conversion as combo1 at row 1, so a
                ' blank or out-of-range cell here also aborts the load part-way.
                combo2.SelectedIndex = CByte(EG(78, 2))
                combo3.SelectedIndex = CByte(EG(79, 2))

                If EG(80, 2) <> "" Then EstVErlustvortrag.Value = EG(80, 2)
                If EG(81, 2) <> "" Then ZinsKap.Value = EG(81, 2)
                If EG(82, 2) <> "" Then NKap.Value = EG(82, 2)
                If EG(83, 2) <> "" Then Nübrige.Value = EG(83, 2)
                If EG(84, 2) <> "" Then antGewSteu.Value = EG(84, 2)

                combo4.SelectedIndex = CByte(EG(85, 2))

                If EG(86, 2) <> "" Then Zinsenübrige.Value = EG(86, 2)
                If EG(87, 2) <> "" Then WKübrigeZinsen.Value = EG(87, 2)
                If EG(88, 2) <> "" Then Progeinkommen.Value = EG(88, 2)

                combo10.SelectedIndex = CByte(EG(89, 2))

                If EG(90, 2) <> "" Then GSEvorGewSt.Value = EG(90, 2)
                If EG(91, 2) <> "" Then GewKorrektur.Value = EG(91, 2)
                If EG(92, 2) <> "" Then HebsatzGSE.Value = EG(92, 2)
                If EG(93, 2) <> "" Then BetGSE.Value = EG(93, 2)
                If EG(94, 2) <> "" Then Beteiligung.Value = EG(94, 2)

                If EG(95, 2) <> "" Then WKDivKap.Value = EG(95, 2)

                If EG(96, 2) <> "" Then rb3.Checked = True
                If EG(97, 2) <> "" Then rb4.Checked = True

                If EG(98, 2) <> "" Then Zinsvortrag.Value = EG(98, 2)

                If EG(99, 2) <> "" Then EBITDA_Vortrag.Value = EG(99, 2)

                ' These calls run only after every value and radio state above is set, so they see
                ' the fully loaded case.
                radioAuswahl()
                radioauswahl2()

                ' datenänderung is cleared last, after every assignment above, so the freshly
                ' loaded case counts as unchanged.
                fg.Visible = False
                combo5.Visible = False
                datenänderung = False
            End If

        Catch ex As Exception
            ' If the failure came after the grid loaded, Dateiname names the new file and some
            ' fields hold its values: the form starts anew, so nothing mixed can be saved.
            If Dateiname = OpenFileDialog1.FileName Then neu()
            ' The status field shows fehlertext in place of the file name, on both kinds of
            ' failure.
            TTs.Text = fehlertext
        End Try
    End Sub

    ''' <summary>
    ''' Writes the fields into EG (Eingabedaten) and EG into the case file that öffnen reads back.
    ''' Without a file name it asks for one first.
    ''' </summary>
    Private Sub speichern()
        ' Each save starts with abbruch cleared, so a cancel from an earlier attempt cannot affect
        ' this one.
        abbruch = False
        ' With no name yet, speichernUnter gets one and calls back into speichern. Exit Sub stops
        ' this first call, so the grid is written only once.
        If Dateiname = "" Then
            speichernUnter()
            Exit Sub
        End If
        Try
            ' EG is filled from the fields immediately before SaveGrid, so the file holds what the
            ' form shows at this moment.
            Eingabedaten()
            EG.SaveGrid(Dateiname, FileFormatEnum.TextComma, FileFlags.AsDisplayed)
            ' This line is reached only when SaveGrid did not throw, so a failed write keeps
            ' datenänderung set and the changes still count as unsaved.
            datenänderung = False
        Catch ex As Exception
            TTs.Text = fehlertext
        End Try
    End Sub

    ''' <summary>
    ''' Asks for the file name, then saves. Cancelling sets abbruch, so Beenden keeps the program open.
    ''' </summary>
    Private Sub speichernUnter()
        ' The filter offers only .KSt files, matching the extension öffnen looks for.
        SaveFileDialog1.Filter = "(*.KSt)|*.KSt"
        ' On OK, Dateiname is non-empty before speichern runs, so speichern saves directly and
        ' does not come back here. On cancel, Dateiname keeps its old value and nothing is
        ' written.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dateiname = SaveFileDialog1.FileName
            Me.Text = "Kapitalgesellschaften" & Programmname & "     " & Dateiname
            TTs.Text = Dateiname
            speichern()
        Else
            abbruch = True
        End If
    End Sub

End Class
