Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    Friend WithEvents Btn_AddItems As System.Windows.Forms.Button
    Friend WithEvents Lbl_Zeiritu As System.Windows.Forms.Label
    Friend WithEvents Cmb_Zeiritu As OBDATEC.UserControll.Cmb_Zeiritu
End Class
