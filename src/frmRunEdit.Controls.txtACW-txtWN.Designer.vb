Namespace Almanac
Partial Class frmRunEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtACW As System.Windows.Forms.TextBox
    Friend WithEvents txtCF As System.Windows.Forms.TextBox
    Friend WithEvents txtSWV As System.Windows.Forms.TextBox
    Friend WithEvents txtEXPK As System.Windows.Forms.TextBox
    Friend WithEvents txtBTA As System.Windows.Forms.TextBox
    Friend WithEvents txtSTD As System.Windows.Forms.TextBox
    Friend WithEvents txtANG As System.Windows.Forms.TextBox
    Friend WithEvents txtFW As System.Windows.Forms.TextBox
    Friend WithEvents txtFL As System.Windows.Forms.TextBox
    Friend WithEvents txtSTATION As System.Windows.Forms.TextBox
    Friend WithEvents txtWPM_ID As System.Windows.Forms.TextBox
    Friend WithEvents txtWND_ID As System.Windows.Forms.TextBox
    Friend WithEvents txtSTATION_WND As System.Windows.Forms.TextBox
    Friend WithEvents txtSTATE As System.Windows.Forms.TextBox
    Friend WithEvents txtSTATE_WND As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRUN_ID As System.Windows.Forms.TextBox
    Friend WithEvents txtHSG As System.Windows.Forms.TextBox
    Friend WithEvents txtNLAYER As System.Windows.Forms.TextBox
    Friend WithEvents txtCOMPNAME As System.Windows.Forms.TextBox
    Friend WithEvents txtMUNAME As System.Windows.Forms.TextBox
    Friend WithEvents txtMUSYM As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRFTT As System.Windows.Forms.TextBox
    Friend WithEvents txtXIDS As System.Windows.Forms.TextBox
    Friend WithEvents txtWTBL As System.Windows.Forms.TextBox
    Friend WithEvents txtWTMX As System.Windows.Forms.TextBox
    Friend WithEvents txtWTMN As System.Windows.Forms.TextBox
    Friend WithEvents txtFFC As System.Windows.Forms.TextBox
    Friend WithEvents txtZF As System.Windows.Forms.TextBox
    Friend WithEvents txtZQT As System.Windows.Forms.TextBox
    Friend WithEvents txtTSLA As System.Windows.Forms.TextBox
    Friend WithEvents txtSALB As System.Windows.Forms.TextBox
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents txtBD As System.Windows.Forms.TextBox
    Friend WithEvents txtZ As System.Windows.Forms.TextBox
    Friend WithEvents cboLAYER As System.Windows.Forms.ComboBox
    Friend WithEvents txtWNO3 As System.Windows.Forms.TextBox
    Friend WithEvents txtROK As System.Windows.Forms.TextBox
    Friend WithEvents txtCEC As System.Windows.Forms.TextBox
    Friend WithEvents txtCAC As System.Windows.Forms.TextBox
    Friend WithEvents txtCBN As System.Windows.Forms.TextBox
    Friend WithEvents txtSMB As System.Windows.Forms.TextBox
    Friend WithEvents txtPH As System.Windows.Forms.TextBox
    Friend WithEvents txtWN As System.Windows.Forms.TextBox
End Class
End Namespace
