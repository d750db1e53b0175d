Namespace Almanac
Partial Class frmRunEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSIL As System.Windows.Forms.TextBox
    Friend WithEvents txtSAN As System.Windows.Forms.TextBox
    Friend WithEvents txtFC As System.Windows.Forms.TextBox
    Friend WithEvents txtWP As System.Windows.Forms.TextBox
    Friend WithEvents txtRT As System.Windows.Forms.TextBox
    Friend WithEvents txtSC As System.Windows.Forms.TextBox
    Friend WithEvents txtPSP As System.Windows.Forms.TextBox
    Friend WithEvents txtBDD As System.Windows.Forms.TextBox
    Friend WithEvents txtRSD As System.Windows.Forms.TextBox
    Friend WithEvents txtAP As System.Windows.Forms.TextBox
    Friend WithEvents txtPROJ_ID As System.Windows.Forms.TextBox
    Friend WithEvents txtSOIL_ID As System.Windows.Forms.TextBox
    Friend WithEvents txtDESC As System.Windows.Forms.TextBox
    Friend WithEvents txtNAME As System.Windows.Forms.TextBox
    Friend WithEvents txtEFI As System.Windows.Forms.TextBox
    Friend WithEvents txtBIR As System.Windows.Forms.TextBox
    Friend WithEvents txtIFFR As System.Windows.Forms.TextBox
    Friend WithEvents txtIDR As System.Windows.Forms.TextBox
    Friend WithEvents txtIFD As System.Windows.Forms.TextBox
    Friend WithEvents txtLM As System.Windows.Forms.TextBox
    Friend WithEvents txtIFA As System.Windows.Forms.TextBox
    Friend WithEvents txtIRI As System.Windows.Forms.TextBox
    Friend WithEvents txtIRR As System.Windows.Forms.TextBox
    Friend WithEvents txtNIRR As System.Windows.Forms.TextBox
    Friend WithEvents txtNRO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFDSF As System.Windows.Forms.TextBox
    Friend WithEvents txtDRT As System.Windows.Forms.TextBox
    Friend WithEvents txtFMX As System.Windows.Forms.TextBox
    Friend WithEvents txtFNP As System.Windows.Forms.TextBox
    Friend WithEvents txtBFT As System.Windows.Forms.TextBox
    Friend WithEvents txtARMX As System.Windows.Forms.TextBox
    Friend WithEvents txtARMN As System.Windows.Forms.TextBox
    Friend WithEvents txtVIMX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents dgMGT_OPS As System.Windows.Forms.DataGridView
    Friend WithEvents cmdMgtOp As System.Windows.Forms.Button
    Friend WithEvents txtMGT_ID As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtWTH As System.Windows.Forms.TextBox
    Friend WithEvents txtPRNT_ID As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelSoil As System.Windows.Forms.Button
    Friend WithEvents cmdSelWPM As System.Windows.Forms.Button
    Friend WithEvents cmdSelWND As System.Windows.Forms.Button
    Friend WithEvents txtCO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtGZLM As System.Windows.Forms.TextBox
End Class
End Namespace
