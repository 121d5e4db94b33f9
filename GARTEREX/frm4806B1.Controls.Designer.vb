Partial Class frm4806B1
    Inherits System.Windows.Forms.Form

    Friend WithEvents EFiled As System.Windows.Forms.TextBox
    Friend WithEvents F4806B1_C1_L10 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TotalAmountWith As System.Windows.Forms.TextBox
    Friend WithEvents TotalAmountPaid As System.Windows.Forms.TextBox
    Friend WithEvents TotalAmountDeposit As System.Windows.Forms.TextBox
End Class
