Namespace Almanac
Partial Class frmRunEdit
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbRun As System.Windows.Forms.TabControl
    Friend WithEvents tpRunInfo As System.Windows.Forms.TabPage
    Friend WithEvents tpSiteInfo As System.Windows.Forms.TabPage
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents tpSoilComp As System.Windows.Forms.TabPage
    Friend WithEvents tpMgt As System.Windows.Forms.TabPage
    Friend WithEvents lstRUN_NAME As System.Windows.Forms.ListBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents txtTITLE3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTITLE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNBYR As System.Windows.Forms.TextBox
    Friend WithEvents txtET As System.Windows.Forms.TextBox
    Friend WithEvents txtIGSD As System.Windows.Forms.TextBox
    Friend WithEvents txtIGN As System.Windows.Forms.TextBox
    Friend WithEvents txtNGN As System.Windows.Forms.TextBox
    Friend WithEvents txtIPD As System.Windows.Forms.TextBox
    Friend WithEvents txtNIPD As System.Windows.Forms.TextBox
    Friend WithEvents txtIDM As System.Windows.Forms.TextBox
    Friend WithEvents txtIBM As System.Windows.Forms.TextBox
    Friend WithEvents txtIYR As System.Windows.Forms.TextBox
    Friend WithEvents txtAPM As System.Windows.Forms.TextBox
    Friend WithEvents txtSN As System.Windows.Forms.TextBox
    Friend WithEvents txtCHN As System.Windows.Forms.TextBox
    Friend WithEvents txtCHS As System.Windows.Forms.TextBox
    Friend WithEvents txtCHL As System.Windows.Forms.TextBox
    Friend WithEvents txtCN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDA As System.Windows.Forms.TextBox
    Friend WithEvents grpFieldChar As System.Windows.Forms.GroupBox
    Friend WithEvents txtSNO As System.Windows.Forms.TextBox
    Friend WithEvents txtPEC As System.Windows.Forms.TextBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents txtRTN As System.Windows.Forms.TextBox
    Friend WithEvents txtRCN As System.Windows.Forms.TextBox
    Friend WithEvents txtELEV As System.Windows.Forms.TextBox
    Friend WithEvents txtYLT As System.Windows.Forms.TextBox
    Friend WithEvents grpWeather As System.Windows.Forms.GroupBox
    Friend WithEvents txtTP24 As System.Windows.Forms.TextBox
    Friend WithEvents txtTP6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtEQ As System.Windows.Forms.TextBox
End Class
End Namespace
