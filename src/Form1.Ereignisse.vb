' Handles the main form's events. Choosing a result view in combo5 sizes and hides rows and
' columns of fg. Leaving an input box, combo box or radio button with a changed value sets
' datenänderung and hides fg and combo5 until Ergebnisdarstellung shows them again. Old values are
' captured on GotFocus in wertalt and comboindexalt and compared on Leave, so each Leave depends
' on the matching GotFocus having run first. Menu and toolbar commands pass on to neu, öffnen,
' speichern and drucken, the Excel and PDF exports call Druckformatierung before writing, and
' quitting checks datenänderung to offer saving.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports C1.C1Pdf
Imports Microsoft.VisualBasic.FileIO.FileSystem


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Deklarationen "

#End Region

#Region "Ergebnisdarstellung"

    ''' <summary>
    ''' Each combo5 index shows a fixed slice of the same grid by setting unwanted rows to height 0
    ''' and unwanted columns to width 0. Index 0 keeps rows 20 to 36 and columns 4 and 5. Index 1
    ''' keeps rows up to Index1 and columns 1 and 2. Index 2 keeps rows Index1 + 2 to index2, also
    ''' in columns 1 and 2. Index 3 keeps rows below 32 and columns 6 and 7.
    ''' </summary>
    Private Sub Ergebnisdarstellung()
        Try
            Dim i As Integer

            ' Resetting heights first undoes the rows hidden by the previous choice. Rows 0 and 1
            ' are not touched and keep their current height.
            For i = 2 To fg.Rows.Count - 1
                fg.Rows(i).Height = 20
            Next i
            If combo5.SelectedIndex = 0 Then
                For i = 1 To 19
                    fg.Rows(i).Height = 0
                Next i
                For i = 37 To fg.Rows.Count - 1
                    fg.Rows(i).Height = 0
                Next i
                For i = 1 To 3
                    fg.Cols(i).Width = 0
                Next i
                fg.Cols(4).Width = 250
                fg.Cols(5).Width = 100
                fg.Cols(6).Width = 0
                fg.Cols(7).Width = 0
            ElseIf combo5.SelectedIndex = 1 Then
                ' With Index1 = 15, rows 16 to the end are hidden, so the visible block is rows 2
                ' to 15 plus any of rows 0 and 1 that are shown.
                For i = Index1 + 1 To fg.Rows.Count - 1
                    fg.Rows(i).Height = 0
                Next i
                fg.Cols(1).Width = 250
                fg.Cols(2).Width = 100
                fg.Cols(3).Width = 0
                fg.Cols(4).Width = 0
                fg.Cols(5).Width = 0
                fg.Cols(6).Width = 0
                fg.Cols(7).Width = 0
            ElseIf combo5.SelectedIndex = 2 Then
                ' The bound is inclusive, so with Index1 = 15 rows 1 to 16 are hidden and the
                ' visible block starts at row 17.
                For i = 1 To Index1 + 1
                    fg.Rows(i).Height = 0
                Next i
                For i = index2 + 1 To fg.Rows.Count - 1
                    fg.Rows(i).Height = 0
                Next i
                fg.Cols(1).Width = 250
                fg.Cols(2).Width = 100
                fg.Cols(3).Width = 0
                fg.Cols(4).Width = 0
                fg.Cols(5).Width = 0
                fg.Cols(6).Width = 0
                fg.Cols(7).Width = 0
            ElseIf combo5.SelectedIndex = 3 Then
                For i = 32 To fg.Rows.Count - 1
                    fg.Rows(i).Height = 0
                Next i
                fg.Cols(1).Width = 0
                fg.Cols(2).Width = 0
                fg.Cols(3).Width = 0
                fg.Cols(4).Width = 0
                fg.Cols(5).Width = 0
                fg.Cols(6).Width = 250
                fg.Cols(7).Width = 100
                ' Row 20 in columns 6 and 7 is shaded yellow while zinsschranke is nonzero.
                ' Otherwise it is set back to white, so an earlier highlight does not remain after
                ' a recalculation.
                If zinsschranke <> 0 Then
                    Dim csy As CellStyle = fg.Styles.Add("yellow")
                    csy.BackColor = Color.Yellow
                    Dim crg As C1.Win.C1FlexGrid.CellRange = fg.GetCellRange(20, 6, 20, 7)
                    crg.Style = fg.Styles.Item("yellow")
                Else
                    Dim cs As C1.Win.C1FlexGrid.CellStyle = fg.Styles.Add("white")
                    cs.BackColor = Color.White
                    Dim crg As C1.Win.C1FlexGrid.CellRange = fg.GetCellRange(20, 6, 20, 7)
                    crg.Style = fg.Styles.Item("white")

                End If
            End If
            ' Collapsing the selection to cell 0,0 keeps any earlier selection from being
            ' highlighted when the grid reappears.
            fg.Select(0, 0, 0, 0)
            fg.Visible = True
            combo5.Visible = True


        Catch
            TTs.Text = fehlertext
        End Try

    End Sub

    ''' <summary>
    ''' Any view change redraws, so the sizing always follows the current index.
    ''' </summary>
    Private Sub combo5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo5.SelectedIndexChanged
        Ergebnisdarstellung()
    End Sub


#End Region


#Region "Events" 'alle events die nicht in den einzelnen Modulen erfased werden 'Modul Einlesen
    ''' <summary>
    ''' Programmname loses the test suffix only when both Vollversion and Version are true after the
    ''' two checks. neu() then runs exactly as the New command does.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The licence checks decide between full and test version; without a licence file the
        ' program runs as the test version.
        Vollversionscheck()
        modcheck()
        If Vollversion And Version Then
            Programmname = ""
        Else
            Programmname = " - Testversion"
        End If
        ' The help page is looked up next to the executable. HelpProvider1 opens it when F1 is
        ' pressed on the form.
        HelpProvider1.HelpNamespace = System.IO.Path.Combine(Application.StartupPath, "Hilfe.htm")
        neu()
    End Sub

    Private Sub Neu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click, ToolStripButtonNeu.Click
        neu()
    End Sub

    Private Sub Öffnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click
        öffnen()
    End Sub

    Private Sub Speichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click, ToolStripButtonSpeichern.Click
        speichern()
    End Sub

    Private Sub SpeichernUnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click
        speichernUnter()
    End Sub

    ''' <summary>
    ''' Compares the text on leaving with wertalt, stored by TextBox_gotfocus. When both texts are
    ''' non-empty they are compared as numbers, so texts that convert to the same value count as
    ''' unchanged. If either text is empty, plain string comparison applies, so clearing or filling
    ''' a box counts as a change.
    ''' </summary>
    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hebesatz.Leave, Gewverlustvortrag.Leave, _
GesKürzung.Leave, stfrErträge.Leave, nabzBA.Leave, Jahresüberschuss.Leave, GesZinsen.Leave, GesMiete.Leave, Gesgehalt.Leave, _
GewStVz.Leave, SoliVz.Leave, KöstVorjahre.Leave, KöstVz.Leave, AusschüttungEuro.Leave, AusschüttungProz.Leave, _
Körperschaftsteuerguthaben.Leave, KöstVerlustvortrag.Leave, Bilanzkorrektur.Leave, GewStab2008.Leave, GewStbis2007.Leave, _
H1.Leave, Zinsfreibetrag.Leave, H7E.Leave, H6E.Leave, H5E.Leave, H4E.Leave, H3E.Leave, H2E.Leave, H1E.Leave, _
H7.Leave, H6.Leave, H5.Leave, H4.Leave, H3.Leave, H2.Leave, sonstigeHinzu.Leave, H8E.Leave, K5.Leave, K1E.Leave, _
K8E.Leave, K7E.Leave, K5E.Leave, K4E.Leave, K3E.Leave, K2E.Leave, K1.Leave, Hebsatzzerlegung.Leave, HS1.Leave, _
VZ6.Leave, AL6.Leave, VZ5.Leave, VZ4.Leave, VZ3.Leave, VZ2.Leave, VZ1.Leave, AL5.Leave, AL4.Leave, AL3.Leave, AL2.Leave, AL1.Leave, _
HS5.Leave, HS4.Leave, HS3.Leave, HS2.Leave, Afa.Leave, Zinsaufwand.Leave, Zinsertrag.Leave, SoliVorjahre.Leave, Kürzung.Leave, _
EstVErlustvortrag.Leave, Zinsenübrige.Leave, ZinsKap.Leave, WKübrigeKSO.Leave, übrigeKSO.Leave, WKDiv.Leave, DivÜbrige.Leave, _
DivKap.Leave, WKübrigeZinsen.Leave, Progeinkommen.Leave
        Try

            tb = sender

            If wertalt <> "" And tb.Text <> "" Then
                ' If a text cannot be converted, CDbl throws and the empty Catch swallows the
                ' exception. datenänderung then stays as it was.
                If CDbl(wertalt) <> CDbl(tb.Text) Then
                    datenänderung = True
                    fg.Visible = False
                    combo5.Visible = False
                End If
            ElseIf wertalt <> tb.Text Then
                datenänderung = True
                fg.Visible = False
                combo5.Visible = False

            End If

        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Stores the text on entry in wertalt. Only one box has focus at a time, so the shared tb and
    ''' wertalt belong to the box that TextBox_Leave checks next.
    ''' </summary>
    Private Sub TextBox_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hebesatz.GotFocus, Gewverlustvortrag.GotFocus, _
GesKürzung.GotFocus, stfrErträge.GotFocus, nabzBA.GotFocus, Jahresüberschuss.GotFocus, GesZinsen.GotFocus, GesMiete.GotFocus, Gesgehalt.GotFocus, _
GewStVz.GotFocus, SoliVz.GotFocus, KöstVorjahre.GotFocus, KöstVz.GotFocus, AusschüttungEuro.GotFocus, AusschüttungProz.GotFocus, _
Körperschaftsteuerguthaben.GotFocus, KöstVerlustvortrag.GotFocus, Bilanzkorrektur.GotFocus, GewStab2008.GotFocus, GewStbis2007.GotFocus, _
H1.GotFocus, Zinsfreibetrag.GotFocus, H7E.GotFocus, H6E.GotFocus, H5E.GotFocus, H4E.GotFocus, H3E.GotFocus, H2E.GotFocus, H1E.GotFocus, _
H7.GotFocus, H6.GotFocus, H5.GotFocus, H4.GotFocus, H3.GotFocus, H2.GotFocus, sonstigeHinzu.GotFocus, H8E.GotFocus, K5.GotFocus, K1E.GotFocus, _
K8E.GotFocus, K7E.GotFocus, K5E.GotFocus, K4E.GotFocus, K3E.GotFocus, K2E.GotFocus, K1.GotFocus, Hebsatzzerlegung.GotFocus, HS1.GotFocus, _
VZ6.GotFocus, AL6.GotFocus, VZ5.GotFocus, VZ4.GotFocus, VZ3.GotFocus, VZ2.GotFocus, VZ1.GotFocus, AL5.GotFocus, AL4.GotFocus, AL3.GotFocus, AL2.GotFocus, AL1.GotFocus, _
HS5.GotFocus, HS4.GotFocus, HS3.GotFocus, HS2.GotFocus, Afa.GotFocus, Zinsaufwand.GotFocus, Zinsertrag.GotFocus, SoliVorjahre.GotFocus, Kürzung.GotFocus, _
EstVErlustvortrag.GotFocus, Zinsenübrige.GotFocus, ZinsKap.GotFocus, WKübrigeKSO.GotFocus, übrigeKSO.GotFocus, WKDiv.GotFocus, DivÜbrige.GotFocus, _
DivKap.GotFocus, WKübrigeZinsen.GotFocus, Progeinkommen.GotFocus

        tb = sender
        wertalt = tb.Text

    End Sub

    ''' <summary>
    ''' Counterpart for the four combo boxes: the selection on entry is kept in comboindexalt for
    ''' combo_leave.
    ''' </summary>
    Private Sub combo_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.GotFocus, combo2.GotFocus, combo3.GotFocus, combo4.GotFocus

        tk = sender
        comboindexalt = tk.SelectedIndex


    End Sub

    ''' <summary>
    ''' A different SelectedIndex on leaving marks the data as changed and hides the results, the
    ''' same way TextBox_Leave does for text boxes.
    ''' </summary>
    Private Sub combo_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.Leave, combo2.Leave, combo3.Leave, combo4.Leave

        tk = sender
        If tk.SelectedIndex <> comboindexalt Then
            If comboindexalt IsNot Nothing Then 'falls gleich Nothing, dann keine Initialisierungswerte geladen
                datenänderung = True
                fg.Visible = False
                combo5.Visible = False
            End If
        End If

    End Sub

#End Region

#Region "weitere Berechnungen"


    ''' <summary>
    ''' Adds GewKorrektur to GSEvorGewSt and passes the sum to Gewsteuer, together with combo1's
    ''' year and HebsatzGSE. The results are then read from the Gewerbesteuer and Messzahl variables
    ''' passed to it. All three outputs are scaled by the BetGSE percentage.
    ''' </summary>
    Private Sub GSEBerechnen()

        Dim GSEInEuro, Messzahl, Gewerbesteuer As Double

        ' leeren() runs first, before any GSE value is read or written.
        Call leeren()

        GSEInEuro = GSEvorGewSt.Value + GewKorrektur.Value

        Call Gewsteuer(Val(Str(combo1.Text)), 1, GSEInEuro, HebsatzGSE.Value, 2, Gewerbesteuer, 0, Messzahl, 0, 0, 0, 0)

        ' Before 2008 the trade tax is deducted before the share is applied. With a base of
        ' 100000, tax of 14000 and BetGSE of 50, GSE is 43000. From 2008 the same inputs give
        ' 50000.
        If combo1.Text < 2008 Then
            GSE.Value = (GSEvorGewSt.Value - Gewerbesteuer) * BetGSE.Value / 100
        Else
            'laut Leitfaden 1.22 keine Abrechung der Gewerbesteuer mehr in BW!!!!!!!!!!!!
            GSE.Value = GSEvorGewSt.Value * BetGSE.Value / 100
        End If

        GSEMessbetrag.Value = Messzahl * BetGSE.Value / 100
        antGewSteu.Value = Gewerbesteuer * BetGSE.Value / 100

    End Sub

    Private Sub combo10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case combo10.SelectedIndex
            Case 0
                GSEvorGewSt.ReadOnly = False
                GewKorrektur.ReadOnly = False
                HebsatzGSE.ReadOnly = False
                BetGSE.ReadOnly = False
                GSE.ReadOnly = True
                GSEMessbetrag.ReadOnly = True
                antGewSteu.ReadOnly = True
                GSEvorGewSt.Enabled = True
                GewKorrektur.Enabled = True
                HebsatzGSE.Enabled = True
                BetGSE.Enabled = True
                GSE.Enabled = False
                GSEMessbetrag.Enabled = False
                antGewSteu.Enabled = False
            Case 1
                GSEvorGewSt.ReadOnly = True
                GewKorrektur.ReadOnly = True
                HebsatzGSE.ReadOnly = True
                BetGSE.ReadOnly = True
                GSE.ReadOnly = False
                GSEMessbetrag.ReadOnly = False
                antGewSteu.ReadOnly = False
                GSEvorGewSt.Enabled = False
                GewKorrektur.Enabled = False
                HebsatzGSE.Enabled = False
                BetGSE.Enabled = False
                GSE.Enabled = True
                GSEMessbetrag.Enabled = True
                antGewSteu.Enabled = True
        End Select
    End Sub
#End Region

#Region "Export"

    ''' <summary>
    ''' Druckformatierung runs first. Fußzeile and Kopfzeile are then set before Excel_Export is
    ''' called. In the footer, &amp;L and &amp;R start the left and right sections, &amp;D inserts
    ''' the date, and &amp;P and &amp;N give the page number and page count. Chr(13) breaks lines
    ''' within the left section.
    ''' </summary>
    Private Sub ToolStripExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripExcel.Click
        Try
            Call Druckformatierung()
            Fußzeile = "&L" & Dateiname _
                            & Chr(13) & Fußtext _
                            & Chr(13) & "&D" _
                            & "&R" & "Seite: " & "&P" & "/" & "&N"
            Kopfzeile = docname

            Call Excel_Export(fg, Excel_Speicherort, False)
            fg.Select(0, 0, 0, 0)


        Catch exc As Exception
            MsgBox("Fehler: " & exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Printing uses the same formatting step as the exports before drucken runs.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Call Druckformatierung()
        drucken()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without the usual form closing. Cancel returns to the form
    ''' and No quits without saving. Yes saves first and then quits, unless abbruch is set after
    ''' speichern, in which case the program keeps running. Without pending changes the program
    ''' quits without asking.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        If datenänderung Then
            Dim antwort = MsgBox("Nicht gespeicherte Daten gehen beim Beenden des Programms verloren." & vbCr & vbCr _
                                 & "Möchten Sie Ihre Daten speichern ?", MsgBoxStyle.YesNoCancel, "Beenden")
            If antwort = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf antwort = MsgBoxResult.No Then
                End

            ElseIf antwort = MsgBoxResult.Yes Then
                Call speichern()

                ' abbruch is read right after speichern, so a save that ends with abbruch set
                ' leaves the data and the program as they were.
                If abbruch Then Exit Sub
                End
            End If
        Else
            End
        End If
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' Sending F1 to the application triggers HelpProvider1 as the key itself would. The True
        ' argument waits until the keystroke has been processed.
        My.Computer.Keyboard.SendKeys("{F1}", True)
    End Sub

    ''' <summary>
    ''' Index 0 makes the four GSE inputs editable and locks the three results, which GSEBerechnen
    ''' then fills. Index 1 reverses this so the results are entered directly. Any other index
    ''' leaves every field unchanged.
    ''' </summary>
    Private Sub combo10_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo10.SelectedIndexChanged
        Select Case combo10.SelectedIndex
            Case 0
                GSEvorGewSt.ReadOnly = False
                GewKorrektur.ReadOnly = False
                HebsatzGSE.ReadOnly = False
                BetGSE.ReadOnly = False
                GSE.ReadOnly = True
                GSEMessbetrag.ReadOnly = True
                antGewSteu.ReadOnly = True
                GSEvorGewSt.Enabled = True
                GewKorrektur.Enabled = True
                HebsatzGSE.Enabled = True
                BetGSE.Enabled = True
                GSE.Enabled = False
                GSEMessbetrag.Enabled = False
                antGewSteu.Enabled = False
            Case 1
                GSEvorGewSt.ReadOnly = True
                GewKorrektur.ReadOnly = True
                HebsatzGSE.ReadOnly = True
                BetGSE.ReadOnly = True
                GSE.ReadOnly = False
                GSEMessbetrag.ReadOnly = False
                antGewSteu.ReadOnly = False
                GSEvorGewSt.Enabled = False
                GewKorrektur.Enabled = False
                HebsatzGSE.Enabled = False
                BetGSE.Enabled = False
                GSE.Enabled = True
                GSEMessbetrag.Enabled = True
                antGewSteu.Enabled = True
        End Select
    End Sub
#End Region

#Region "Bearbeiten"
    ''' <summary>
    ''' Home followed by Shift+End selects the whole line of the focused control before Ctrl+C. The
    ''' copy therefore covers the full line, not any earlier partial selection. Paste and cut below
    ''' use the same selection, so pasting replaces the whole line.
    ''' </summary>
    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")
        SendKeys.Send("^(C)")
    End Sub

    Private Sub EinfügenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EinfügenToolStripMenuItem.Click
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")
        SendKeys.Send("^(V)")
    End Sub

    Private Sub AusschneidenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AusschneidenToolStripMenuItem.Click
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")
        SendKeys.Send("^(X)")
    End Sub

    Private Sub RückgängigToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RückgängigToolStripMenuItem.Click
        ' The menu's Ctrl+Z reaches this handler instead of the box, so the box undoes its last edit here.
        Dim feld As TextBoxBase = TryCast(ActiveControl, TextBoxBase)
        If feld IsNot Nothing Then feld.Undo()
    End Sub
#End Region


#Region "Options_Aktivieren"
    ''' <summary>
    ''' rb3 enables Zinsvortrag and zeroes and locks EBITDA_Vortrag, and rb4 does the opposite. At
    ''' most one of the two carryforwards therefore holds a nonzero value.
    ''' </summary>
    Private Sub radioauswahl2()
        If rb3.Checked Then
            EBITDA_Vortrag.Value = 0
            Zinsvortrag.Enabled = True
            Zinsvortrag.ReadOnly = False
            EBITDA_Vortrag.Enabled = False
            EBITDA_Vortrag.ReadOnly = True
        Else
            Zinsvortrag.Value = 0
            Zinsvortrag.Enabled = False
            Zinsvortrag.ReadOnly = True
            EBITDA_Vortrag.Enabled = True
            EBITDA_Vortrag.ReadOnly = False
        End If

    End Sub

    ''' <summary>
    ''' A click by the user also marks the data as changed and hides the results.
    ''' </summary>
    Private Sub radiobuttonB_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb3.Click, rb4.Click
        Call radioauswahl2()
        datenänderung = True
        fg.Visible = False
        combo5.Visible = False
    End Sub

#End Region

#Region "PDF-Export"
    ''' <summary>
    ''' Counts visible rows from the first non-fixed row, with the counter icnt starting at 1. A row
    ''' gets "*" in UserData whenever icnt is a multiple of 40. The 39th visible row raises icnt to
    ''' 40 and is marked. Hidden rows right after it are marked too, because icnt does not move.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export.Click

        Try
            Dim icnt As Integer = 1

            ' Resetting TTs' color clears any earlier message coloring before the export.
            TTs.BackColor = Color.Empty
            fg.Select(0, 0, 0, 0)
            Me.Cursor = Cursors.WaitCursor
            Dim j As Integer     'Zeile
            Dim k As Integer     'Spalte
            Dim iMaxZeilen As Integer = 40
            Dim iMaxSpalten As Integer = fg.Cols.Count

            With fg
                'Alle dargestellten Zeilen kennzeichnen
                For j = .Rows.Fixed To .Rows.Count - 1
                    If .Rows(j).Height > 0 Then
                        icnt += 1
                    End If
                    .Rows(j).UserData = IIf(icnt Mod iMaxZeilen = 0, "*", Nothing)
                Next
                'Alle Spalten kennzeichnen
                For k = .Cols.Fixed To .Cols.Count - 1
                    ' k always stays below iMaxSpalten, so k Mod iMaxSpalten is zero only for k =
                    ' 0. That column is visited only when fg has no fixed columns.
                    .Cols(k).UserData = IIf(k Mod iMaxSpalten = 0, "*", Nothing)
                Next
            End With

            ' Formatting runs after the rows are marked and before FlexPdfCreator receives fg.
            Call Druckformatierung()
            Dim pdfgrid1 As FlexPdfCreator = New FlexPdfCreator(Me.fg, docname, Fußzeile, False)
            pdfgrid1.Save(0)
            Me.Cursor = Cursors.Default

        Catch exc As Exception
            ' The wait cursor is restored on both paths, so a failed export does not leave the
            ' form busy.
            Me.Cursor = Cursors.Default
            MsgBox("Fehler: " & exc.Message)
        End Try

    End Sub
#End Region

#Region "Allgemeine Funktionen"
    ''' <summary>
    ''' Uses the same switch as radioauswahl2, but only sets Enabled and values, not ReadOnly. It
    ''' also runs when Checked is set from code, where Click does not fire and the data is not
    ''' marked as changed.
    ''' </summary>
    Private Sub rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged, rb4.CheckedChanged
        Try

            If rb3.Checked Then
                Zinsvortrag.Enabled = True
                EBITDA_Vortrag.Value = 0
                EBITDA_Vortrag.Enabled = False
            Else
                EBITDA_Vortrag.Enabled = True
                Zinsvortrag.Value = 0
                Zinsvortrag.Enabled = False
            End If
        Catch exc As Exception
            MsgBox("Fehler: " & exc.Message)
        End Try
    End Sub

#End Region


End Class
