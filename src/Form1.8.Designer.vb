Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents K5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Hebsatzzerlegung As C1.Win.C1Input.C1TextBox
    Friend WithEvents HS1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Proz6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents VZ5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents VZ1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents AL1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Proz5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents HS5 As C1.Win.C1Input.C1TextBox
End Class
