<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts Form1 as the program does and answers its modal dialogs.</summary>
Friend Module Hilfen

    ''' <summary>Shows a new Form1: its Load runs the licence checks and starts a new case.</summary>
    Function Starte() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs aktion; every modal dialog that opens meanwhile is accepted.</summary>
    Sub MitDialogen(ByVal aktion As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            aktion()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Berechnen as the toolbar runs it, the Form3 notice answered.</summary>
    Sub Berechne(ByVal f As Form1)
        MitDialogen(Sub() f.Berechnen.PerformClick())
    End Sub

    ''' <summary>The amount beside the label in the result grid (label column spalte).</summary>
    Function Wert(ByVal f As Form1, ByVal label As String, Optional ByVal spalte As Integer = 1) As Double
        For r As Integer = 1 To f.fg.Rows.Count - 1
            If CStr(f.fg(r, spalte)) = label Then Return CDbl(f.fg(r, spalte + 1))
        Next
        Throw New ArgumentException("Keine Zeile " & label)
    End Function

    Function TempDatei(ByVal endung As String) As String
        Return Path.Combine(Path.GetTempPath(), "kg_test_" & Guid.NewGuid().ToString("N") & endung)
    End Function

End Module
