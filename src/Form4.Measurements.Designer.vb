Partial Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_temp15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp20 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp21 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp22 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_temp14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim23 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim24 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim26 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim27 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim5 As System.Windows.Forms.TextBox
End Class
