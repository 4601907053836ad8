''' <summary>
''' Tests that drive Form1 through its menu and toolbar items as a user would: saving and reopening
''' a case, resetting it with Neu, opening a damaged file, the trial title, hiding an old result
''' after an edit, and undo. Each test opens its own form with Starte and closes it at the end, so
''' no state passes between tests. Each click that opens a file dialog runs inside MitDialogen, with
''' the dialog's FileName set first. Tests that rely on focus changes call Application.DoEvents, so
''' the form's focus events run before the asserts.
''' </summary>
Public Class DateiTests

    <Fact>
    Sub SpeichernUndÖffnenStelltDenFallWiederHer()
        Dim f = Starte()
        Dim datei = TempDatei(".KSt")
        ' Fields of every kind get values other than their defaults (combos, radio buttons, and
        ' numbers with decimals), so a field that save and open lose or round makes one assert
        ' fail.
        f.combo1.SelectedIndex = 9
        f.Jahresüberschuss.Value = 250000
        f.Hebesatz.Value = 400
        f.RadioButton2.Checked = True
        f.AusschüttungEuro.Value = 1234.56
        f.rb4.Checked = True
        f.EBITDA_Vortrag.Value = 777
        f.combo2.SelectedIndex = 1
        f.combo3.SelectedIndex = 2
        f.combo4.SelectedIndex = 5
        f.combo10.SelectedIndex = 1
        f.Progeinkommen.Value = 1000.5
        f.WKDivKap.Value = 33.25
        f.SaveFileDialog1.FileName = datei
        MitDialogen(Sub() f.SpeichernUnterToolStripMenuItem.PerformClick())
        ' After Speichern unter, the title shows the file name.
        Assert.Contains(datei, f.Text)

        ' Neu clears the form first, so the values checked below can only have come back from the
        ' file.
        f.ToolStripButtonNeu.PerformClick()
        f.OpenFileDialog1.FileName = datei
        MitDialogen(Sub() f.ÖffnenToolStripMenuItem.PerformClick())
        Assert.Equal(9, f.combo1.SelectedIndex)
        Assert.Equal(250000.0, CDbl(f.Jahresüberschuss.Value))
        Assert.Equal(400.0, CDbl(f.Hebesatz.Value))
        Assert.True(f.RadioButton2.Checked)
        Assert.Equal(1234.56, CDbl(f.AusschüttungEuro.Value))
        Assert.True(f.rb4.Checked)
        Assert.Equal(777.0, CDbl(f.EBITDA_Vortrag.Value))
        Assert.Equal({1, 2, 5, 1}, {f.combo2.SelectedIndex, f.combo3.SelectedIndex, f.combo4.SelectedIndex, f.combo10.SelectedIndex})
        Assert.Equal(1000.5, CDbl(f.Progeinkommen.Value))
        Assert.Equal(33.25, CDbl(f.WKDivKap.Value))

        ' Speichern (no dialog: the file name is known) writes the changed field.
        f.Hebesatz.Value = 380
        f.ToolStripButtonSpeichern.PerformClick()
        f.ToolStripButtonNeu.PerformClick()
        f.OpenFileDialog1.FileName = datei
        MitDialogen(Sub() f.ÖffnenToolStripMenuItem.PerformClick())
        ' The change from 400 to 380 surviving a reopen shows that the plain save overwrote the
        ' same file.
        Assert.Equal(380.0, CDbl(f.Hebesatz.Value))
        f.Close()
    End Sub

    <Fact>
    Sub NeuSetztEinenGeändertenFallZurück()
        Dim f = Starte()
        f.combo1.SelectedIndex = 2
        f.Jahresüberschuss.Value = 5000
        f.Beteiligung.Value = 30
        f.RadioButton2.Checked = True
        f.NeuToolStripMenuItem.PerformClick()
        Assert.Equal("2016", f.combo1.Text)
        Assert.Equal(0.0, CDbl(f.Jahresüberschuss.Value))
        Assert.Equal(100.0, CDbl(f.Beteiligung.Value))
        Assert.True(f.RadioButton1.Checked)
        Assert.False(f.AusschüttungEuro.Enabled)
        f.Close()
    End Sub

    <Fact>
    Sub EineBeschädigteDateiMeldetDenFehler()
        Dim f = Starte()
        Dim datei = TempDatei(".KSt")
        ' A file that fails after some fields were read leaves no mixed case under its name.
        Dim zeilen = Enumerable.Repeat(",,", 100).ToArray()
        ' Only zeilen(1) and zeilen(2) carry numbers; zeilen(78) holds x, which is no number, so
        ' the read fails after earlier fields were already taken.
        zeilen(1) = ",,12"
        zeilen(2) = ",,777"
        zeilen(78) = ",,x"
        File.WriteAllLines(datei, zeilen)
        f.OpenFileDialog1.FileName = datei
        MitDialogen(Sub() f.ÖffnenToolStripMenuItem.PerformClick())
        Assert.Equal(fehlertext, f.TTs.Text)
        ' Jahresüberschuss still at 0 and the plain trial title show that neither the values read
        ' nor the file name were kept.
        Assert.Equal(0.0, CDbl(f.Jahresüberschuss.Value))
        Assert.Equal("Kapitalgesellschaften - Testversion", f.Text)
        f.Close()
    End Sub

    <Fact>
    Sub OhneLizenzLäuftDieTestversion()
        Dim f = Starte()
        Assert.Equal("Kapitalgesellschaften - Testversion", f.Text)
        Dim hinweis As New Form3
        hinweis.Show()
        Application.DoEvents()
        Assert.True(hinweis.Visible)
        Assert.Contains("Testversion", hinweis.Hinweis.Text)
        hinweis.Close()
        f.Close()
    End Sub

    <Fact>
    Sub EinGeändertesFeldVerbirgtDasAlteErgebnis()
        Dim f = Starte()
        f.Jahresüberschuss.Value = 100000
        Berechne(f)
        Assert.True(f.fg.Visible)
        f.Activate()
        ' Focus moves to the field and then away, with DoEvents after each move, so the form
        ' handles the edited field being left before the grid is checked.
        f.Jahresüberschuss.Focus()
        Application.DoEvents()
        f.Jahresüberschuss.Text = "90000"
        f.Beteiligung.Focus()
        Application.DoEvents()
        Assert.False(f.fg.Visible)
        Assert.False(f.combo5.Visible)
        ' A combo left on another entry than its first one counts as a change as well.
        Berechne(f)
        ' combo2's parent's parent is the tab page that holds it; that tab is selected so that
        ' combo2 can take focus.
        f.TabC.SelectedTab = f.combo2.Parent.Parent
        f.combo2.Focus()
        Application.DoEvents()
        f.combo2.SelectedIndex = 1
        f.Progeinkommen.Focus()
        Application.DoEvents()
        Assert.False(f.fg.Visible)
        f.Close()
    End Sub

    <Fact>
    Sub RückgängigNimmtDieLetzteEingabeZurück()
        Dim f = Starte()
        f.Activate()
        f.Jahresüberschuss.Focus()
        Application.DoEvents()
        ' The text is replaced through the selection, as typing would do it; undo then brings back
        ' the zero value, shown as 0.00.
        f.Jahresüberschuss.SelectAll()
        f.Jahresüberschuss.SelectedText = "12345"
        f.RückgängigToolStripMenuItem.PerformClick()
        Assert.Equal("0.00", f.Jahresüberschuss.Text)
        f.Close()
    End Sub

End Class
