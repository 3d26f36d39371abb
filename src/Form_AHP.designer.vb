Partial Class Form_AHP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFeature1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature6 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature7 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature9 As System.Windows.Forms.TextBox
    Friend WithEvents txtFeature10 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtW5_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW5_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW6_7 As System.Windows.Forms.TextBox
    Friend WithEvents txtW1_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW2_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW3_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtW4_8 As System.Windows.Forms.TextBox
End Class
