''' <summary>
''' Shown before every calculation: the test version's notice. With a licence (full version) it
''' closes at once and the calculation goes on.
''' </summary>
Public Class Form3

    Private Sub Form3_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If Vollversion And Version Then Me.DialogResult = DialogResult.OK
    End Sub

End Class
