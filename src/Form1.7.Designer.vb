Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents H7E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H6E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H1E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Fak7 As System.Windows.Forms.Label
    Friend WithEvents Fak6 As System.Windows.Forms.Label
    Friend WithEvents Fak5 As System.Windows.Forms.Label
    Friend WithEvents Fak4 As System.Windows.Forms.Label
    Friend WithEvents Fak3 As System.Windows.Forms.Label
    Friend WithEvents Fak2 As System.Windows.Forms.Label
    Friend WithEvents Fak1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents H7 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents H6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents HinzuII As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents sonstigeHinzu As C1.Win.C1Input.C1TextBox
    Friend WithEvents H8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents K5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents K1E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents K8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents K7E As C1.Win.C1Input.C1TextBox

End Class
