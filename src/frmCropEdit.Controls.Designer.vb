Namespace Almanac
    Partial Class frmCropEdit
        Inherits System.Windows.Forms.Form

        Friend WithEvents lstCROPNAME As System.Windows.Forms.ListBox
        Friend WithEvents txtCNUM As System.Windows.Forms.TextBox
        Friend WithEvents txtCPNM As System.Windows.Forms.TextBox
        Friend WithEvents txtWA As System.Windows.Forms.TextBox
        Friend WithEvents txtHI As System.Windows.Forms.TextBox
        Friend WithEvents txtTB As System.Windows.Forms.TextBox
        Friend WithEvents txtTG As System.Windows.Forms.TextBox
        Friend WithEvents txtDMLA As System.Windows.Forms.TextBox
        Friend WithEvents txtDLAI As System.Windows.Forms.TextBox
        Friend WithEvents txtDLAP1 As System.Windows.Forms.TextBox
        Friend WithEvents txtDLAP2 As System.Windows.Forms.TextBox
        Friend WithEvents txtRLAD As System.Windows.Forms.TextBox
        Friend WithEvents txtRBMD As System.Windows.Forms.TextBox
        Friend WithEvents txtALT As System.Windows.Forms.TextBox
        Friend WithEvents txtPPL1 As System.Windows.Forms.TextBox
        Friend WithEvents txtCAF As System.Windows.Forms.TextBox
        Friend WithEvents txtSDW As System.Windows.Forms.TextBox
        Friend WithEvents txtHMX As System.Windows.Forms.TextBox
        Friend WithEvents txtRDMX As System.Windows.Forms.TextBox
        Friend WithEvents txtPPL2 As System.Windows.Forms.TextBox
        Friend WithEvents txtCVM As System.Windows.Forms.TextBox
        Friend WithEvents txtCNY As System.Windows.Forms.TextBox
        Friend WithEvents txtCPY As System.Windows.Forms.TextBox
        Friend WithEvents txtWSYF As System.Windows.Forms.TextBox
        Friend WithEvents txtPST As System.Windows.Forms.TextBox
        Friend WithEvents txtCOSD As System.Windows.Forms.TextBox
        Friend WithEvents txtPRY As System.Windows.Forms.TextBox
        Friend WithEvents txtWCY As System.Windows.Forms.TextBox
        Friend WithEvents txtBN1 As System.Windows.Forms.TextBox
        Friend WithEvents txtBN2 As System.Windows.Forms.TextBox
        Friend WithEvents txtBN3 As System.Windows.Forms.TextBox
        Friend WithEvents txtBP1 As System.Windows.Forms.TextBox
        Friend WithEvents txtBP2 As System.Windows.Forms.TextBox
        Friend WithEvents txtBP3 As System.Windows.Forms.TextBox
        Friend WithEvents txtBW1 As System.Windows.Forms.TextBox
        Friend WithEvents txtBW2 As System.Windows.Forms.TextBox
        Friend WithEvents txtBW3 As System.Windows.Forms.TextBox
        Friend WithEvents cboIDC As System.Windows.Forms.ComboBox
    End Class
End Namespace
