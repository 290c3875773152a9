Partial Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkIBSCBS_CST As System.Windows.Forms.CheckBox
    Friend WithEvents txtCBSAliquota As System.Windows.Forms.TextBox
    Friend WithEvents txtIBSAliquota As System.Windows.Forms.TextBox
    Friend WithEvents ChkIBSAliquota As System.Windows.Forms.CheckBox
    Friend WithEvents chkCBSAliquota As System.Windows.Forms.CheckBox
    Friend WithEvents txtCBenef As System.Windows.Forms.TextBox
    Friend WithEvents CheckCBenef As System.Windows.Forms.CheckBox
End Class
