<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Hinweis = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Hinweis
        '
        Me.Hinweis.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Hinweis.Location = New System.Drawing.Point(12, 12)
        Me.Hinweis.Name = "Hinweis"
        Me.Hinweis.Size = New System.Drawing.Size(360, 70)
        Me.Hinweis.Text = "Sie arbeiten mit der Testversion des Programms Kapitalgesellschaften." & vbCrLf & vbCrLf & _
                          "Die Vollversion erhalten Sie beim musterverlag.example."
        '
        'OK
        '
        Me.OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK.Location = New System.Drawing.Point(297, 90)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 23)
        Me.OK.Text = "OK"
        '
        'Form3
        '
        Me.AcceptButton = Me.OK
        Me.ClientSize = New System.Drawing.Size(384, 125)
        Me.Controls.Add(Me.Hinweis)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kapitalgesellschaften - Testversion"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Hinweis As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
