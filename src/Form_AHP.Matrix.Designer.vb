Partial Class Form_AHP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtW5_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW6_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW7_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW5_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW6_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW7_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW8_9 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW5_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW6_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW7_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW8_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW9_10 As System.Windows.Forms.TextBox
    Friend WithEvents lbldiag1 As System.Windows.Forms.Label
    Friend WithEvents lbldiag2 As System.Windows.Forms.Label
    Friend WithEvents lbldiag3 As System.Windows.Forms.Label
    Friend WithEvents lbldiag4 As System.Windows.Forms.Label
    Friend WithEvents lbldiag5 As System.Windows.Forms.Label
    Friend WithEvents lbldiag6 As System.Windows.Forms.Label
    Friend WithEvents lbldiag7 As System.Windows.Forms.Label
    Friend WithEvents lbldiag8 As System.Windows.Forms.Label
    Friend WithEvents lbldiag9 As System.Windows.Forms.Label
    Friend WithEvents lbldiag10 As System.Windows.Forms.Label
    Friend WithEvents lblW2_1 As System.Windows.Forms.Label
    Friend WithEvents lblW3_1 As System.Windows.Forms.Label
    Friend WithEvents lblW3_2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblW4_1 As System.Windows.Forms.Label
    Friend WithEvents lblW4_2 As System.Windows.Forms.Label
    Friend WithEvents lblW4_3 As System.Windows.Forms.Label
    Friend WithEvents lblW5_1 As System.Windows.Forms.Label
    Friend WithEvents lblW5_2 As System.Windows.Forms.Label
    Friend WithEvents lblW5_3 As System.Windows.Forms.Label
    Friend WithEvents lblW5_4 As System.Windows.Forms.Label
    Friend WithEvents lblW6_1 As System.Windows.Forms.Label
    Friend WithEvents lblW6_2 As System.Windows.Forms.Label
    Friend WithEvents lblW6_3 As System.Windows.Forms.Label
    Friend WithEvents lblW6_4 As System.Windows.Forms.Label
    Friend WithEvents lblW6_5 As System.Windows.Forms.Label
    Friend WithEvents lblW7_1 As System.Windows.Forms.Label
    Friend WithEvents lblW7_2 As System.Windows.Forms.Label
    Friend WithEvents lblW7_3 As System.Windows.Forms.Label
    Friend WithEvents lblW7_4 As System.Windows.Forms.Label
    Friend WithEvents lblW7_5 As System.Windows.Forms.Label

End Class
