Namespace Almanac
Partial Class frmCropEdit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CROPNAMELabel As System.Windows.Forms.Label
        Dim CNUMLabel As System.Windows.Forms.Label
        Dim CPNMLabel As System.Windows.Forms.Label
        Dim WALabel As System.Windows.Forms.Label
        Dim HILabel As System.Windows.Forms.Label
        Dim TBLabel As System.Windows.Forms.Label
        Dim TGLabel As System.Windows.Forms.Label
        Dim DMLALabel As System.Windows.Forms.Label
        Dim DLAILabel As System.Windows.Forms.Label
        Dim DLAP1Label As System.Windows.Forms.Label
        Dim DLAP2Label As System.Windows.Forms.Label
        Dim RLADLabel As System.Windows.Forms.Label
        Dim RBMDLabel As System.Windows.Forms.Label
        Dim ALTLabel As System.Windows.Forms.Label
        Dim PPL1Label As System.Windows.Forms.Label
        Dim CAFLabel As System.Windows.Forms.Label
        Dim SDWLabel As System.Windows.Forms.Label
        Dim HMXLabel As System.Windows.Forms.Label
        Dim RDMXLabel As System.Windows.Forms.Label
        Dim PPL2Label As System.Windows.Forms.Label
        Dim CVMLabel As System.Windows.Forms.Label
        Dim CNYLabel As System.Windows.Forms.Label
        Dim CPYLabel As System.Windows.Forms.Label
        Dim WSYFLabel As System.Windows.Forms.Label
        Dim PSTLabel As System.Windows.Forms.Label
        Dim COSDLabel As System.Windows.Forms.Label
        Dim PRYLabel As System.Windows.Forms.Label
        Dim WCYLabel As System.Windows.Forms.Label
        Dim BN1Label As System.Windows.Forms.Label
        Dim BN2Label As System.Windows.Forms.Label
        Dim BN3Label As System.Windows.Forms.Label
        Dim BP1Label As System.Windows.Forms.Label
        Dim BP2Label As System.Windows.Forms.Label
        Dim BP3Label As System.Windows.Forms.Label
        Dim BW1Label As System.Windows.Forms.Label
        Dim BW2Label As System.Windows.Forms.Label
        Dim BW3Label As System.Windows.Forms.Label
        Dim IDCLabel As System.Windows.Forms.Label
        Dim FRST1Label As System.Windows.Forms.Label
        Dim FRST2Label As System.Windows.Forms.Label
        Dim CLAIYRLabel As System.Windows.Forms.Label
        Dim VPTHLabel As System.Windows.Forms.Label
        Dim VPD2Label As System.Windows.Forms.Label
        Dim SM42Label As System.Windows.Forms.Label
        Dim GSILabel As System.Windows.Forms.Label
        Dim WAC2Label As System.Windows.Forms.Label
        Dim EXTINCLabel As System.Windows.Forms.Label
        Dim DORMNTLabel As System.Windows.Forms.Label
        Dim DMPHTLabel As System.Windows.Forms.Label
        Dim CHTYRLabel As System.Windows.Forms.Label
        Dim RTPRT1Label As System.Windows.Forms.Label
        Dim RTPRT2Label As System.Windows.Forms.Label
        Dim OPS_NAMELabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCropEdit))
        Me.lstCROPNAME = New System.Windows.Forms.ListBox
        Me.txtCNUM = New System.Windows.Forms.TextBox
        Me.txtCPNM = New System.Windows.Forms.TextBox
        Me.txtWA = New System.Windows.Forms.TextBox
        Me.txtHI = New System.Windows.Forms.TextBox
        Me.txtTB = New System.Windows.Forms.TextBox
        Me.txtTG = New System.Windows.Forms.TextBox
        Me.txtDMLA = New System.Windows.Forms.TextBox
        Me.txtDLAI = New System.Windows.Forms.TextBox
        Me.txtDLAP1 = New System.Windows.Forms.TextBox
        Me.txtDLAP2 = New System.Windows.Forms.TextBox
        Me.txtRLAD = New System.Windows.Forms.TextBox
        Me.txtRBMD = New System.Windows.Forms.TextBox
        Me.txtALT = New System.Windows.Forms.TextBox
        Me.txtPPL1 = New System.Windows.Forms.TextBox
        Me.txtCAF = New System.Windows.Forms.TextBox
        Me.txtSDW = New System.Windows.Forms.TextBox
        Me.txtHMX = New System.Windows.Forms.TextBox
        Me.txtRDMX = New System.Windows.Forms.TextBox
        Me.txtPPL2 = New System.Windows.Forms.TextBox
        Me.txtCVM = New System.Windows.Forms.TextBox
        Me.txtCNY = New System.Windows.Forms.TextBox
        Me.txtCPY = New System.Windows.Forms.TextBox
        Me.txtWSYF = New System.Windows.Forms.TextBox
        Me.txtPST = New System.Windows.Forms.TextBox
        Me.txtCOSD = New System.Windows.Forms.TextBox
        Me.txtPRY = New System.Windows.Forms.TextBox
        Me.txtWCY = New System.Windows.Forms.TextBox
        Me.txtBN1 = New System.Windows.Forms.TextBox
        Me.txtBN2 = New System.Windows.Forms.TextBox
        Me.txtBN3 = New System.Windows.Forms.TextBox
        Me.txtBP1 = New System.Windows.Forms.TextBox
        Me.txtBP2 = New System.Windows.Forms.TextBox
        Me.txtBP3 = New System.Windows.Forms.TextBox
        Me.txtBW1 = New System.Windows.Forms.TextBox
        Me.txtBW2 = New System.Windows.Forms.TextBox
        Me.txtBW3 = New System.Windows.Forms.TextBox
        Me.cboIDC = New System.Windows.Forms.ComboBox
        Me.txtFRST1 = New System.Windows.Forms.TextBox
        Me.txtFRST2 = New System.Windows.Forms.TextBox
        Me.txtCLAIYR = New System.Windows.Forms.TextBox
        Me.txtVPTH = New System.Windows.Forms.TextBox
        Me.txtVPD2 = New System.Windows.Forms.TextBox
        Me.txtSM42 = New System.Windows.Forms.TextBox
        Me.txtGSI = New System.Windows.Forms.TextBox
        Me.txtWAC2 = New System.Windows.Forms.TextBox
        Me.txtEXTINC = New System.Windows.Forms.TextBox
        Me.txtDORMNT = New System.Windows.Forms.TextBox
        Me.txtDMPHT = New System.Windows.Forms.TextBox
        Me.txtCHTYR = New System.Windows.Forms.TextBox
        Me.txtRTPRT1 = New System.Windows.Forms.TextBox
        Me.txtRTPRT2 = New System.Windows.Forms.TextBox
        Me.txtOPS_NAME = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOPS_NAME = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkUpdateMaster = New System.Windows.Forms.CheckBox
        Me.txtCN2A = New System.Windows.Forms.TextBox
        Me.txtCN2B = New System.Windows.Forms.TextBox
        Me.txtCN2C = New System.Windows.Forms.TextBox
        Me.txtCN2D = New System.Windows.Forms.TextBox
        Me.cmdEllisa = New System.Windows.Forms.Button
        CROPNAMELabel = New System.Windows.Forms.Label
        CNUMLabel = New System.Windows.Forms.Label
        CPNMLabel = New System.Windows.Forms.Label
        WALabel = New System.Windows.Forms.Label
        HILabel = New System.Windows.Forms.Label
        TBLabel = New System.Windows.Forms.Label
        TGLabel = New System.Windows.Forms.Label
        DMLALabel = New System.Windows.Forms.Label
        DLAILabel = New System.Windows.Forms.Label
        DLAP1Label = New System.Windows.Forms.Label
        DLAP2Label = New System.Windows.Forms.Label
        RLADLabel = New System.Windows.Forms.Label
        RBMDLabel = New System.Windows.Forms.Label
        ALTLabel = New System.Windows.Forms.Label
        PPL1Label = New System.Windows.Forms.Label
        CAFLabel = New System.Windows.Forms.Label
        SDWLabel = New System.Windows.Forms.Label
        HMXLabel = New System.Windows.Forms.Label
        RDMXLabel = New System.Windows.Forms.Label
        PPL2Label = New System.Windows.Forms.Label
        CVMLabel = New System.Windows.Forms.Label
        CNYLabel = New System.Windows.Forms.Label
        CPYLabel = New System.Windows.Forms.Label
        WSYFLabel = New System.Windows.Forms.Label
        PSTLabel = New System.Windows.Forms.Label
        COSDLabel = New System.Windows.Forms.Label
        PRYLabel = New System.Windows.Forms.Label
        WCYLabel = New System.Windows.Forms.Label
        BN1Label = New System.Windows.Forms.Label
        BN2Label = New System.Windows.Forms.Label
        BN3Label = New System.Windows.Forms.Label
        BP1Label = New System.Windows.Forms.Label
        BP2Label = New System.Windows.Forms.Label
        BP3Label = New System.Windows.Forms.Label
        BW1Label = New System.Windows.Forms.Label
        BW2Label = New System.Windows.Forms.Label
        BW3Label = New System.Windows.Forms.Label
        IDCLabel = New System.Windows.Forms.Label
        FRST1Label = New System.Windows.Forms.Label
        FRST2Label = New System.Windows.Forms.Label
        CLAIYRLabel = New System.Windows.Forms.Label
        VPTHLabel = New System.Windows.Forms.Label
        VPD2Label = New System.Windows.Forms.Label
        SM42Label = New System.Windows.Forms.Label
        GSILabel = New System.Windows.Forms.Label
        WAC2Label = New System.Windows.Forms.Label
        EXTINCLabel = New System.Windows.Forms.Label
        DORMNTLabel = New System.Windows.Forms.Label
        DMPHTLabel = New System.Windows.Forms.Label
        CHTYRLabel = New System.Windows.Forms.Label
        RTPRT1Label = New System.Windows.Forms.Label
        RTPRT2Label = New System.Windows.Forms.Label
        OPS_NAMELabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CROPNAMELabel
        '
        CROPNAMELabel.AutoSize = True
        CROPNAMELabel.Location = New System.Drawing.Point(9, 13)
        CROPNAMELabel.Name = "CROPNAMELabel"
        CROPNAMELabel.Size = New System.Drawing.Size(71, 13)
        CROPNAMELabel.TabIndex = 1
        CROPNAMELabel.Text = "CROPNAME:"
        '
        'CNUMLabel
        '
        CNUMLabel.AutoSize = True
        CNUMLabel.Location = New System.Drawing.Point(169, 32)
        CNUMLabel.Name = "CNUMLabel"
        CNUMLabel.Size = New System.Drawing.Size(42, 13)
        CNUMLabel.TabIndex = 2
        CNUMLabel.Text = "CNUM:"
        '
        'CPNMLabel
        '
        CPNMLabel.AutoSize = True
        CPNMLabel.Location = New System.Drawing.Point(170, 58)
        CPNMLabel.Name = "CPNMLabel"
        CPNMLabel.Size = New System.Drawing.Size(41, 13)
        CPNMLabel.TabIndex = 4
        CPNMLabel.Text = "CPNM:"
        '
        'WALabel
        '
        WALabel.AutoSize = True
        WALabel.Location = New System.Drawing.Point(183, 84)
        WALabel.Name = "WALabel"
        WALabel.Size = New System.Drawing.Size(28, 13)
        WALabel.TabIndex = 6
        WALabel.Text = "WA:"
        '
        'HILabel
        '
        HILabel.AutoSize = True
        HILabel.Location = New System.Drawing.Point(190, 110)
        HILabel.Name = "HILabel"
        HILabel.Size = New System.Drawing.Size(21, 13)
        HILabel.TabIndex = 8
        HILabel.Text = "HI:"
        '
        'TBLabel
        '
        TBLabel.AutoSize = True
        TBLabel.Location = New System.Drawing.Point(187, 136)
        TBLabel.Name = "TBLabel"
        TBLabel.Size = New System.Drawing.Size(24, 13)
        TBLabel.TabIndex = 10
        TBLabel.Text = "TB:"
        '
        'TGLabel
        '
        TGLabel.AutoSize = True
        TGLabel.Location = New System.Drawing.Point(186, 162)
        TGLabel.Name = "TGLabel"
        TGLabel.Size = New System.Drawing.Size(25, 13)
        TGLabel.TabIndex = 12
        TGLabel.Text = "TG:"
        '
        'DMLALabel
        '
        DMLALabel.AutoSize = True
        DMLALabel.Location = New System.Drawing.Point(171, 188)
        DMLALabel.Name = "DMLALabel"
        DMLALabel.Size = New System.Drawing.Size(40, 13)
        DMLALabel.TabIndex = 14
        DMLALabel.Text = "DMLA:"
        '
        'DLAILabel
        '
        DLAILabel.AutoSize = True
        DLAILabel.Location = New System.Drawing.Point(177, 214)
        DLAILabel.Name = "DLAILabel"
        DLAILabel.Size = New System.Drawing.Size(34, 13)
        DLAILabel.TabIndex = 16
        DLAILabel.Text = "DLAI:"
        '
        'DLAP1Label
        '
        DLAP1Label.AutoSize = True
        DLAP1Label.Location = New System.Drawing.Point(167, 240)
        DLAP1Label.Name = "DLAP1Label"
        DLAP1Label.Size = New System.Drawing.Size(44, 13)
        DLAP1Label.TabIndex = 18
        DLAP1Label.Text = "DLAP1:"
        '
        'DLAP2Label
        '
        DLAP2Label.AutoSize = True
        DLAP2Label.Location = New System.Drawing.Point(167, 266)
        DLAP2Label.Name = "DLAP2Label"
        DLAP2Label.Size = New System.Drawing.Size(44, 13)
        DLAP2Label.TabIndex = 20
        DLAP2Label.Text = "DLAP2:"
        '
        'RLADLabel
        '
        RLADLabel.AutoSize = True
        RLADLabel.Location = New System.Drawing.Point(172, 292)
        RLADLabel.Name = "RLADLabel"
        RLADLabel.Size = New System.Drawing.Size(39, 13)
        RLADLabel.TabIndex = 22
        RLADLabel.Text = "RLAD:"
        '
        'RBMDLabel
        '
        RBMDLabel.AutoSize = True
        RBMDLabel.Location = New System.Drawing.Point(169, 318)
        RBMDLabel.Name = "RBMDLabel"
        RBMDLabel.Size = New System.Drawing.Size(42, 13)
        RBMDLabel.TabIndex = 24
        RBMDLabel.Text = "RBMD:"
        '
        'ALTLabel
        '
        ALTLabel.AutoSize = True
        ALTLabel.Location = New System.Drawing.Point(181, 344)
        ALTLabel.Name = "ALTLabel"
        ALTLabel.Size = New System.Drawing.Size(30, 13)
        ALTLabel.TabIndex = 26
        ALTLabel.Text = "ALT:"
        '
        'PPL1Label
        '
        PPL1Label.AutoSize = True
        PPL1Label.Location = New System.Drawing.Point(175, 370)
        PPL1Label.Name = "PPL1Label"
        PPL1Label.Size = New System.Drawing.Size(36, 13)
        PPL1Label.TabIndex = 28
        PPL1Label.Text = "PPL1:"
        '
        'CAFLabel
        '
        CAFLabel.AutoSize = True
        CAFLabel.Location = New System.Drawing.Point(181, 396)
        CAFLabel.Name = "CAFLabel"
        CAFLabel.Size = New System.Drawing.Size(30, 13)
        CAFLabel.TabIndex = 30
        CAFLabel.Text = "CAF:"
        '
        'SDWLabel
        '
        SDWLabel.AutoSize = True
        SDWLabel.Location = New System.Drawing.Point(175, 422)
        SDWLabel.Name = "SDWLabel"
        SDWLabel.Size = New System.Drawing.Size(36, 13)
        SDWLabel.TabIndex = 32
        SDWLabel.Text = "SDW:"
        '
        'HMXLabel
        '
        HMXLabel.AutoSize = True
        HMXLabel.Location = New System.Drawing.Point(177, 448)
        HMXLabel.Name = "HMXLabel"
        HMXLabel.Size = New System.Drawing.Size(34, 13)
        HMXLabel.TabIndex = 34
        HMXLabel.Text = "HMX:"
        '
        'RDMXLabel
        '
        RDMXLabel.AutoSize = True
        RDMXLabel.Location = New System.Drawing.Point(169, 474)
        RDMXLabel.Name = "RDMXLabel"
        RDMXLabel.Size = New System.Drawing.Size(42, 13)
        RDMXLabel.TabIndex = 36
        RDMXLabel.Text = "RDMX:"
        '
        'PPL2Label
        '
        PPL2Label.AutoSize = True
        PPL2Label.Location = New System.Drawing.Point(320, 32)
        PPL2Label.Name = "PPL2Label"
        PPL2Label.Size = New System.Drawing.Size(36, 13)
        PPL2Label.TabIndex = 38
        PPL2Label.Text = "PPL2:"
        '
        'CVMLabel
        '
        CVMLabel.AutoSize = True
        CVMLabel.Location = New System.Drawing.Point(323, 58)
        CVMLabel.Name = "CVMLabel"
        CVMLabel.Size = New System.Drawing.Size(33, 13)
        CVMLabel.TabIndex = 40
        CVMLabel.Text = "CVM:"
        '
        'CNYLabel
        '
        CNYLabel.AutoSize = True
        CNYLabel.Location = New System.Drawing.Point(324, 84)
        CNYLabel.Name = "CNYLabel"
        CNYLabel.Size = New System.Drawing.Size(32, 13)
        CNYLabel.TabIndex = 42
        CNYLabel.Text = "CNY:"
        '
        'CPYLabel
        '
        CPYLabel.AutoSize = True
        CPYLabel.Location = New System.Drawing.Point(325, 110)
        CPYLabel.Name = "CPYLabel"
        CPYLabel.Size = New System.Drawing.Size(31, 13)
        CPYLabel.TabIndex = 44
        CPYLabel.Text = "CPY:"
        '
        'WSYFLabel
        '
        WSYFLabel.AutoSize = True
        WSYFLabel.Location = New System.Drawing.Point(315, 136)
        WSYFLabel.Name = "WSYFLabel"
        WSYFLabel.Size = New System.Drawing.Size(41, 13)
        WSYFLabel.TabIndex = 46
        WSYFLabel.Text = "WSYF:"
        '
        'PSTLabel
        '
        PSTLabel.AutoSize = True
        PSTLabel.Location = New System.Drawing.Point(325, 162)
        PSTLabel.Name = "PSTLabel"
        PSTLabel.Size = New System.Drawing.Size(31, 13)
        PSTLabel.TabIndex = 48
        PSTLabel.Text = "PST:"
        '
        'COSDLabel
        '
        COSDLabel.AutoSize = True
        COSDLabel.Location = New System.Drawing.Point(316, 188)
        COSDLabel.Name = "COSDLabel"
        COSDLabel.Size = New System.Drawing.Size(40, 13)
        COSDLabel.TabIndex = 50
        COSDLabel.Text = "COSD:"
        '
        'PRYLabel
        '
        PRYLabel.AutoSize = True
        PRYLabel.Location = New System.Drawing.Point(324, 214)
        PRYLabel.Name = "PRYLabel"
        PRYLabel.Size = New System.Drawing.Size(32, 13)
        PRYLabel.TabIndex = 52
        PRYLabel.Text = "PRY:"
        '
        'WCYLabel
        '
        WCYLabel.AutoSize = True
        WCYLabel.Location = New System.Drawing.Point(321, 240)
        WCYLabel.Name = "WCYLabel"
        WCYLabel.Size = New System.Drawing.Size(35, 13)
        WCYLabel.TabIndex = 54
        WCYLabel.Text = "WCY:"
        '
        'BN1Label
        '
        BN1Label.AutoSize = True
        BN1Label.Location = New System.Drawing.Point(325, 266)
        BN1Label.Name = "BN1Label"
        BN1Label.Size = New System.Drawing.Size(31, 13)
        BN1Label.TabIndex = 56
        BN1Label.Text = "BN1:"
        '
        'BN2Label
        '
        BN2Label.AutoSize = True
        BN2Label.Location = New System.Drawing.Point(325, 292)
        BN2Label.Name = "BN2Label"
        BN2Label.Size = New System.Drawing.Size(31, 13)
        BN2Label.TabIndex = 58
        BN2Label.Text = "BN2:"
        '
        'BN3Label
        '
        BN3Label.AutoSize = True
        BN3Label.Location = New System.Drawing.Point(325, 318)
        BN3Label.Name = "BN3Label"
        BN3Label.Size = New System.Drawing.Size(31, 13)
        BN3Label.TabIndex = 60
        BN3Label.Text = "BN3:"
        '
        'BP1Label
        '
        BP1Label.AutoSize = True
        BP1Label.Location = New System.Drawing.Point(326, 344)
        BP1Label.Name = "BP1Label"
        BP1Label.Size = New System.Drawing.Size(30, 13)
        BP1Label.TabIndex = 62
        BP1Label.Text = "BP1:"
        '
        'BP2Label
        '
        BP2Label.AutoSize = True
        BP2Label.Location = New System.Drawing.Point(326, 370)
        BP2Label.Name = "BP2Label"
        BP2Label.Size = New System.Drawing.Size(30, 13)
        BP2Label.TabIndex = 64
        BP2Label.Text = "BP2:"
        '
        'BP3Label
        '
        BP3Label.AutoSize = True
        BP3Label.Location = New System.Drawing.Point(326, 396)
        BP3Label.Name = "BP3Label"
        BP3Label.Size = New System.Drawing.Size(30, 13)
        BP3Label.TabIndex = 66
        BP3Label.Text = "BP3:"
        '
        'BW1Label
        '
        BW1Label.AutoSize = True
        BW1Label.Location = New System.Drawing.Point(322, 422)
        BW1Label.Name = "BW1Label"
        BW1Label.Size = New System.Drawing.Size(34, 13)
        BW1Label.TabIndex = 68
        BW1Label.Text = "BW1:"
        '
        'BW2Label
        '
        BW2Label.AutoSize = True
        BW2Label.Location = New System.Drawing.Point(322, 448)
        BW2Label.Name = "BW2Label"
        BW2Label.Size = New System.Drawing.Size(34, 13)
        BW2Label.TabIndex = 70
        BW2Label.Text = "BW2:"
        '
        'BW3Label
        '
        BW3Label.AutoSize = True
        BW3Label.Location = New System.Drawing.Point(486, 32)
        BW3Label.Name = "BW3Label"
        BW3Label.Size = New System.Drawing.Size(34, 13)
        BW3Label.TabIndex = 72
        BW3Label.Text = "BW3:"
        '
        'IDCLabel
        '
        IDCLabel.AutoSize = True
        IDCLabel.Location = New System.Drawing.Point(492, 58)
        IDCLabel.Name = "IDCLabel"
        IDCLabel.Size = New System.Drawing.Size(28, 13)
        IDCLabel.TabIndex = 74
        IDCLabel.Text = "IDC:"
        '
        'FRST1Label
        '
        FRST1Label.AutoSize = True
        FRST1Label.Location = New System.Drawing.Point(476, 85)
        FRST1Label.Name = "FRST1Label"
        FRST1Label.Size = New System.Drawing.Size(44, 13)
        FRST1Label.TabIndex = 76
        FRST1Label.Text = "FRST1:"
        '
        'FRST2Label
        '
        FRST2Label.AutoSize = True
        FRST2Label.Location = New System.Drawing.Point(476, 111)
        FRST2Label.Name = "FRST2Label"
        FRST2Label.Size = New System.Drawing.Size(44, 13)
        FRST2Label.TabIndex = 78
        FRST2Label.Text = "FRST2:"
        '
        'CLAIYRLabel
        '
        CLAIYRLabel.AutoSize = True
        CLAIYRLabel.Location = New System.Drawing.Point(472, 137)
        CLAIYRLabel.Name = "CLAIYRLabel"
        CLAIYRLabel.Size = New System.Drawing.Size(48, 13)
        CLAIYRLabel.TabIndex = 80
        CLAIYRLabel.Text = "CLAIYR:"
        '
        'VPTHLabel
        '
        VPTHLabel.AutoSize = True
        VPTHLabel.Location = New System.Drawing.Point(481, 163)
        VPTHLabel.Name = "VPTHLabel"
        VPTHLabel.Size = New System.Drawing.Size(39, 13)
        VPTHLabel.TabIndex = 82
        VPTHLabel.Text = "VPTH:"
        '
        'VPD2Label
        '
        VPD2Label.AutoSize = True
        VPD2Label.Location = New System.Drawing.Point(482, 189)
        VPD2Label.Name = "VPD2Label"
        VPD2Label.Size = New System.Drawing.Size(38, 13)
        VPD2Label.TabIndex = 84
        VPD2Label.Text = "VPD2:"
        '
        'SM42Label
        '
        SM42Label.AutoSize = True
        SM42Label.Location = New System.Drawing.Point(482, 215)
        SM42Label.Name = "SM42Label"
        SM42Label.Size = New System.Drawing.Size(38, 13)
        SM42Label.TabIndex = 86
        SM42Label.Text = "SM42:"
        '
        'GSILabel
        '
        GSILabel.AutoSize = True
        GSILabel.Location = New System.Drawing.Point(492, 241)
        GSILabel.Name = "GSILabel"
        GSILabel.Size = New System.Drawing.Size(28, 13)
        GSILabel.TabIndex = 88
        GSILabel.Text = "GSI:"
        '
        'WAC2Label
        '
        WAC2Label.AutoSize = True
        WAC2Label.Location = New System.Drawing.Point(479, 267)
        WAC2Label.Name = "WAC2Label"
        WAC2Label.Size = New System.Drawing.Size(41, 13)
        WAC2Label.TabIndex = 90
        WAC2Label.Text = "WAC2:"
        '
        'EXTINCLabel
        '
        EXTINCLabel.AutoSize = True
        EXTINCLabel.Location = New System.Drawing.Point(471, 293)
        EXTINCLabel.Name = "EXTINCLabel"
        EXTINCLabel.Size = New System.Drawing.Size(49, 13)
        EXTINCLabel.TabIndex = 92
        EXTINCLabel.Text = "EXTINC:"
        '
        'DORMNTLabel
        '
        DORMNTLabel.AutoSize = True
        DORMNTLabel.Location = New System.Drawing.Point(462, 319)
        DORMNTLabel.Name = "DORMNTLabel"
        DORMNTLabel.Size = New System.Drawing.Size(58, 13)
        DORMNTLabel.TabIndex = 94
        DORMNTLabel.Text = "DORMNT:"
        '
        'DMPHTLabel
        '
        DMPHTLabel.AutoSize = True
        DMPHTLabel.Location = New System.Drawing.Point(471, 345)
        DMPHTLabel.Name = "DMPHTLabel"
        DMPHTLabel.Size = New System.Drawing.Size(49, 13)
        DMPHTLabel.TabIndex = 96
        DMPHTLabel.Text = "DMPHT:"
        '
        'CHTYRLabel
        '
        CHTYRLabel.AutoSize = True
        CHTYRLabel.Location = New System.Drawing.Point(473, 371)
        CHTYRLabel.Name = "CHTYRLabel"
        CHTYRLabel.Size = New System.Drawing.Size(47, 13)
        CHTYRLabel.TabIndex = 98
        CHTYRLabel.Text = "CHTYR:"
        '
        'RTPRT1Label
        '
        RTPRT1Label.AutoSize = True
        RTPRT1Label.Location = New System.Drawing.Point(467, 396)
        RTPRT1Label.Name = "RTPRT1Label"
        RTPRT1Label.Size = New System.Drawing.Size(53, 13)
        RTPRT1Label.TabIndex = 100
        RTPRT1Label.Text = "RTPRT1:"
        '
        'RTPRT2Label
        '
        RTPRT2Label.AutoSize = True
        RTPRT2Label.Location = New System.Drawing.Point(467, 422)
        RTPRT2Label.Name = "RTPRT2Label"
        RTPRT2Label.Size = New System.Drawing.Size(53, 13)
        RTPRT2Label.TabIndex = 102
        RTPRT2Label.Text = "RTPRT2:"
        '
        'OPS_NAMELabel
        '
        OPS_NAMELabel.AutoSize = True
        OPS_NAMELabel.Location = New System.Drawing.Point(323, 473)
        OPS_NAMELabel.Name = "OPS_NAMELabel"
        OPS_NAMELabel.Size = New System.Drawing.Size(66, 13)
        OPS_NAMELabel.TabIndex = 104
        OPS_NAMELabel.Text = "OPS NAME:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(169, 500)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 13)
        Label1.TabIndex = 156
        Label1.Text = "CN2A:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(284, 499)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(38, 13)
        Label3.TabIndex = 158
        Label3.Text = "CN2B:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(402, 499)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(38, 13)
        Label4.TabIndex = 160
        Label4.Text = "CN2C:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(519, 499)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(38, 13)
        Label5.TabIndex = 162
        Label5.Text = "CN2C:"
        '
        'lstCROPNAME
        '
        Me.lstCROPNAME.FormattingEnabled = True
        Me.lstCROPNAME.Location = New System.Drawing.Point(12, 29)
        Me.lstCROPNAME.Name = "lstCROPNAME"
        Me.lstCROPNAME.Size = New System.Drawing.Size(143, 420)
        Me.lstCROPNAME.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.lstCROPNAME, "List of crops in the current project database. Selected crop is active.")
        '
        'txtCNUM
        '
        Me.txtCNUM.Enabled = False
        Me.txtCNUM.Location = New System.Drawing.Point(212, 29)
        Me.txtCNUM.Name = "txtCNUM"
        Me.txtCNUM.Size = New System.Drawing.Size(100, 20)
        Me.txtCNUM.TabIndex = 3
        '
        'txtCPNM
        '
        Me.txtCPNM.Enabled = False
        Me.txtCPNM.Location = New System.Drawing.Point(212, 55)
        Me.txtCPNM.Name = "txtCPNM"
        Me.txtCPNM.Size = New System.Drawing.Size(100, 20)
        Me.txtCPNM.TabIndex = 5
        '
        'txtWA
        '
        Me.txtWA.Location = New System.Drawing.Point(212, 81)
        Me.txtWA.Name = "txtWA"
        Me.txtWA.Size = New System.Drawing.Size(100, 20)
        Me.txtWA.TabIndex = 7
        '
        'txtHI
        '
        Me.txtHI.Location = New System.Drawing.Point(212, 107)
        Me.txtHI.Name = "txtHI"
        Me.txtHI.Size = New System.Drawing.Size(100, 20)
        Me.txtHI.TabIndex = 9
        '
        'txtTB
        '
        Me.txtTB.Location = New System.Drawing.Point(212, 133)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.Size = New System.Drawing.Size(100, 20)
        Me.txtTB.TabIndex = 11
        '
        'txtTG
        '
        Me.txtTG.Location = New System.Drawing.Point(212, 159)
        Me.txtTG.Name = "txtTG"
        Me.txtTG.Size = New System.Drawing.Size(100, 20)
        Me.txtTG.TabIndex = 13
        '
        'txtDMLA
        '
        Me.txtDMLA.Location = New System.Drawing.Point(212, 185)
        Me.txtDMLA.Name = "txtDMLA"
        Me.txtDMLA.Size = New System.Drawing.Size(100, 20)
        Me.txtDMLA.TabIndex = 15
        '
        'txtDLAI
        '
        Me.txtDLAI.Location = New System.Drawing.Point(212, 211)
        Me.txtDLAI.Name = "txtDLAI"
        Me.txtDLAI.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAI.TabIndex = 17
        '
        'txtDLAP1
        '
        Me.txtDLAP1.Location = New System.Drawing.Point(212, 237)
        Me.txtDLAP1.Name = "txtDLAP1"
        Me.txtDLAP1.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAP1.TabIndex = 19
        '
        'txtDLAP2
        '
        Me.txtDLAP2.Location = New System.Drawing.Point(212, 263)
        Me.txtDLAP2.Name = "txtDLAP2"
        Me.txtDLAP2.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAP2.TabIndex = 21
        '
        'txtRLAD
        '
        Me.txtRLAD.Location = New System.Drawing.Point(212, 289)
        Me.txtRLAD.Name = "txtRLAD"
        Me.txtRLAD.Size = New System.Drawing.Size(100, 20)
        Me.txtRLAD.TabIndex = 23
        '
        'txtRBMD
        '
        Me.txtRBMD.Location = New System.Drawing.Point(212, 315)
        Me.txtRBMD.Name = "txtRBMD"
        Me.txtRBMD.Size = New System.Drawing.Size(100, 20)
        Me.txtRBMD.TabIndex = 25
        '
        'txtALT
        '
        Me.txtALT.Location = New System.Drawing.Point(212, 341)
        Me.txtALT.Name = "txtALT"
        Me.txtALT.Size = New System.Drawing.Size(100, 20)
        Me.txtALT.TabIndex = 27
        '
        'txtPPL1
        '
        Me.txtPPL1.Location = New System.Drawing.Point(212, 367)
        Me.txtPPL1.Name = "txtPPL1"
        Me.txtPPL1.Size = New System.Drawing.Size(100, 20)
        Me.txtPPL1.TabIndex = 29
        '
        'txtCAF
        '
        Me.txtCAF.Location = New System.Drawing.Point(212, 393)
        Me.txtCAF.Name = "txtCAF"
        Me.txtCAF.Size = New System.Drawing.Size(100, 20)
        Me.txtCAF.TabIndex = 31
        '
        'txtSDW
        '
        Me.txtSDW.Location = New System.Drawing.Point(212, 419)
        Me.txtSDW.Name = "txtSDW"
        Me.txtSDW.Size = New System.Drawing.Size(100, 20)
        Me.txtSDW.TabIndex = 33
        '
        'txtHMX
        '
        Me.txtHMX.Location = New System.Drawing.Point(212, 445)
        Me.txtHMX.Name = "txtHMX"
        Me.txtHMX.Size = New System.Drawing.Size(100, 20)
        Me.txtHMX.TabIndex = 35
        '
        'txtRDMX
        '
        Me.txtRDMX.Location = New System.Drawing.Point(212, 471)
        Me.txtRDMX.Name = "txtRDMX"
        Me.txtRDMX.Size = New System.Drawing.Size(100, 20)
        Me.txtRDMX.TabIndex = 37
        '
        'txtPPL2
        '
        Me.txtPPL2.Location = New System.Drawing.Point(357, 29)
        Me.txtPPL2.Name = "txtPPL2"
        Me.txtPPL2.Size = New System.Drawing.Size(100, 20)
        Me.txtPPL2.TabIndex = 39
        '
        'txtCVM
        '
        Me.txtCVM.Location = New System.Drawing.Point(357, 55)
        Me.txtCVM.Name = "txtCVM"
        Me.txtCVM.Size = New System.Drawing.Size(100, 20)
        Me.txtCVM.TabIndex = 41
        '
        'txtCNY
        '
        Me.txtCNY.Location = New System.Drawing.Point(357, 81)
        Me.txtCNY.Name = "txtCNY"
        Me.txtCNY.Size = New System.Drawing.Size(100, 20)
        Me.txtCNY.TabIndex = 43
        '
        'txtCPY
        '
        Me.txtCPY.Location = New System.Drawing.Point(357, 107)
        Me.txtCPY.Name = "txtCPY"
        Me.txtCPY.Size = New System.Drawing.Size(100, 20)
        Me.txtCPY.TabIndex = 45
        '
        'txtWSYF
        '
        Me.txtWSYF.Location = New System.Drawing.Point(357, 133)
        Me.txtWSYF.Name = "txtWSYF"
        Me.txtWSYF.Size = New System.Drawing.Size(100, 20)
        Me.txtWSYF.TabIndex = 47
        '
        'txtPST
        '
        Me.txtPST.Location = New System.Drawing.Point(357, 159)
        Me.txtPST.Name = "txtPST"
        Me.txtPST.Size = New System.Drawing.Size(100, 20)
        Me.txtPST.TabIndex = 49
        '
        'txtCOSD
        '
        Me.txtCOSD.Location = New System.Drawing.Point(357, 185)
        Me.txtCOSD.Name = "txtCOSD"
        Me.txtCOSD.Size = New System.Drawing.Size(100, 20)
        Me.txtCOSD.TabIndex = 51
        '
        'txtPRY
        '
        Me.txtPRY.Location = New System.Drawing.Point(357, 211)
        Me.txtPRY.Name = "txtPRY"
        Me.txtPRY.Size = New System.Drawing.Size(100, 20)
        Me.txtPRY.TabIndex = 53
        '
        'txtWCY
        '
        Me.txtWCY.Location = New System.Drawing.Point(357, 237)
        Me.txtWCY.Name = "txtWCY"
        Me.txtWCY.Size = New System.Drawing.Size(100, 20)
        Me.txtWCY.TabIndex = 55
        '
        'txtBN1
        '
        Me.txtBN1.Location = New System.Drawing.Point(357, 263)
        Me.txtBN1.Name = "txtBN1"
        Me.txtBN1.Size = New System.Drawing.Size(100, 20)
        Me.txtBN1.TabIndex = 57
        '
        'txtBN2
        '
        Me.txtBN2.Location = New System.Drawing.Point(357, 289)
        Me.txtBN2.Name = "txtBN2"
        Me.txtBN2.Size = New System.Drawing.Size(100, 20)
        Me.txtBN2.TabIndex = 59
        '
        'txtBN3
        '
        Me.txtBN3.Location = New System.Drawing.Point(357, 315)
        Me.txtBN3.Name = "txtBN3"
        Me.txtBN3.Size = New System.Drawing.Size(100, 20)
        Me.txtBN3.TabIndex = cntBindings
        '
        'txtBP1
        '
        Me.txtBP1.Location = New System.Drawing.Point(357, 341)
        Me.txtBP1.Name = "txtBP1"
        Me.txtBP1.Size = New System.Drawing.Size(100, 20)
        Me.txtBP1.TabIndex = 63
        '
        'txtBP2
        '
        Me.txtBP2.Location = New System.Drawing.Point(357, 367)
        Me.txtBP2.Name = "txtBP2"
        Me.txtBP2.Size = New System.Drawing.Size(100, 20)
        Me.txtBP2.TabIndex = 65
        '
        'txtBP3
        '
        Me.txtBP3.Location = New System.Drawing.Point(357, 393)
        Me.txtBP3.Name = "txtBP3"
        Me.txtBP3.Size = New System.Drawing.Size(100, 20)
        Me.txtBP3.TabIndex = 67
        '
        'txtBW1
        '
        Me.txtBW1.Location = New System.Drawing.Point(357, 419)
        Me.txtBW1.Name = "txtBW1"
        Me.txtBW1.Size = New System.Drawing.Size(100, 20)
        Me.txtBW1.TabIndex = 69
        '
        'txtBW2
        '
        Me.txtBW2.Location = New System.Drawing.Point(357, 445)
        Me.txtBW2.Name = "txtBW2"
        Me.txtBW2.Size = New System.Drawing.Size(100, 20)
        Me.txtBW2.TabIndex = 71
        '
        'txtBW3
        '
        Me.txtBW3.Location = New System.Drawing.Point(521, 29)
        Me.txtBW3.Name = "txtBW3"
        Me.txtBW3.Size = New System.Drawing.Size(100, 20)
        Me.txtBW3.TabIndex = 73
        '
        'cboIDC
        '
        Me.cboIDC.FormattingEnabled = True
        Me.cboIDC.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cboIDC.Location = New System.Drawing.Point(521, 55)
        Me.cboIDC.Name = "cboIDC"
        Me.cboIDC.Size = New System.Drawing.Size(100, 21)
        Me.cboIDC.TabIndex = 75
        '
        'txtFRST1
        '
        Me.txtFRST1.Location = New System.Drawing.Point(521, 82)
        Me.txtFRST1.Name = "txtFRST1"
        Me.txtFRST1.Size = New System.Drawing.Size(100, 20)
        Me.txtFRST1.TabIndex = 77
        '
        'txtFRST2
        '
        Me.txtFRST2.Location = New System.Drawing.Point(521, 108)
        Me.txtFRST2.Name = "txtFRST2"
        Me.txtFRST2.Size = New System.Drawing.Size(100, 20)
        Me.txtFRST2.TabIndex = 79
        '
        'txtCLAIYR
        '
        Me.txtCLAIYR.Location = New System.Drawing.Point(521, 134)
        Me.txtCLAIYR.Name = "txtCLAIYR"
        Me.txtCLAIYR.Size = New System.Drawing.Size(100, 20)
        Me.txtCLAIYR.TabIndex = 81
        '
        'txtVPTH
        '
        Me.txtVPTH.Location = New System.Drawing.Point(521, 160)
        Me.txtVPTH.Name = "txtVPTH"
        Me.txtVPTH.Size = New System.Drawing.Size(100, 20)
        Me.txtVPTH.TabIndex = 83
        '
        'txtVPD2
        '
        Me.txtVPD2.Location = New System.Drawing.Point(521, 186)
        Me.txtVPD2.Name = "txtVPD2"
        Me.txtVPD2.Size = New System.Drawing.Size(100, 20)
        Me.txtVPD2.TabIndex = 85
        '
        'txtSM42
        '
        Me.txtSM42.Location = New System.Drawing.Point(521, 212)
        Me.txtSM42.Name = "txtSM42"
        Me.txtSM42.Size = New System.Drawing.Size(100, 20)
        Me.txtSM42.TabIndex = 87
        '
        'txtGSI
        '
        Me.txtGSI.Location = New System.Drawing.Point(521, 238)
        Me.txtGSI.Name = "txtGSI"
        Me.txtGSI.Size = New System.Drawing.Size(100, 20)
        Me.txtGSI.TabIndex = 89
        '
        'txtWAC2
        '
        Me.txtWAC2.Location = New System.Drawing.Point(521, 264)
        Me.txtWAC2.Name = "txtWAC2"
        Me.txtWAC2.Size = New System.Drawing.Size(100, 20)
        Me.txtWAC2.TabIndex = 91
        '
        'txtEXTINC
        '
        Me.txtEXTINC.Location = New System.Drawing.Point(521, 290)
        Me.txtEXTINC.Name = "txtEXTINC"
        Me.txtEXTINC.Size = New System.Drawing.Size(100, 20)
        Me.txtEXTINC.TabIndex = 93
        '
        'txtDORMNT
        '
        Me.txtDORMNT.Location = New System.Drawing.Point(521, 316)
        Me.txtDORMNT.Name = "txtDORMNT"
        Me.txtDORMNT.Size = New System.Drawing.Size(100, 20)
        Me.txtDORMNT.TabIndex = 95
        '
        'txtDMPHT
        '
        Me.txtDMPHT.Location = New System.Drawing.Point(521, 342)
        Me.txtDMPHT.Name = "txtDMPHT"
        Me.txtDMPHT.Size = New System.Drawing.Size(100, 20)
        Me.txtDMPHT.TabIndex = 97
        '
        'txtCHTYR
        '
        Me.txtCHTYR.Location = New System.Drawing.Point(521, 368)
        Me.txtCHTYR.Name = "txtCHTYR"
        Me.txtCHTYR.Size = New System.Drawing.Size(100, 20)
        Me.txtCHTYR.TabIndex = 99
        '
        'txtRTPRT1
        '
        Me.txtRTPRT1.Location = New System.Drawing.Point(521, 393)
        Me.txtRTPRT1.Name = "txtRTPRT1"
        Me.txtRTPRT1.Size = New System.Drawing.Size(100, 20)
        Me.txtRTPRT1.TabIndex = 101
        '
        'txtRTPRT2
        '
        Me.txtRTPRT2.Location = New System.Drawing.Point(521, 419)
        Me.txtRTPRT2.Name = "txtRTPRT2"
        Me.txtRTPRT2.Size = New System.Drawing.Size(100, 20)
        Me.txtRTPRT2.TabIndex = 103
        '
        'txtOPS_NAME
        '
        Me.txtOPS_NAME.Location = New System.Drawing.Point(390, 470)
        Me.txtOPS_NAME.Name = "txtOPS_NAME"
        Me.txtOPS_NAME.Size = New System.Drawing.Size(177, 20)
        Me.txtOPS_NAME.TabIndex = 105
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 459)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(64, 31)
        Me.cmdAdd.TabIndex = 107
        Me.cmdAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add a new crop based on parameters of selected crop.")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(91, 459)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(64, 31)
        Me.cmdDelete.TabIndex = 106
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete selected crop.")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Enabled = False
        Me.cmdDefault.Location = New System.Drawing.Point(632, 423)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(81, 31)
        Me.cmdDefault.TabIndex = 151
        Me.cmdDefault.Text = "Set Default"
        Me.ToolTip1.SetToolTip(Me.cmdDefault, "Set crop parametrs back to ALMANAC default values.")
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(632, 385)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 150
        Me.cmdSave.Text = "Save Edits"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save pending edits.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(632, 309)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 149
        Me.cmdEdit.Text = "Edit Crop"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Edit parameters of selected crop.")
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(632, 348)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 148
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.ToolTip1.SetToolTip(Me.cmdCancelEdit, "Cancel pending edits.")
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(632, 460)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 147
        Me.cmdCancel.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close crop edit interface.")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOPS_NAME
        '
        Me.cmdOPS_NAME.Enabled = False
        Me.cmdOPS_NAME.Location = New System.Drawing.Point(573, 467)
        Me.cmdOPS_NAME.Name = "cmdOPS_NAME"
        Me.cmdOPS_NAME.Size = New System.Drawing.Size(48, 23)
        Me.cmdOPS_NAME.TabIndex = 152
        Me.cmdOPS_NAME.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.cmdOPS_NAME, "Select different default management schedule for crop.")
        Me.cmdOPS_NAME.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 536)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 154
        Me.Label2.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(13, 552)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(724, 91)
        Me.txtDef.TabIndex = 153
        '
        'chkUpdateMaster
        '
        Me.chkUpdateMaster.AutoSize = True
        Me.chkUpdateMaster.Checked = True
        Me.chkUpdateMaster.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdateMaster.Location = New System.Drawing.Point(627, 289)
        Me.chkUpdateMaster.Name = "chkUpdateMaster"
        Me.chkUpdateMaster.Size = New System.Drawing.Size(114, 17)
        Me.chkUpdateMaster.TabIndex = 155
        Me.chkUpdateMaster.Text = "Update Master DB"
        Me.chkUpdateMaster.UseVisualStyleBackColor = True
        Me.chkUpdateMaster.Visible = False
        '
        'txtCN2A
        '
        Me.txtCN2A.Location = New System.Drawing.Point(212, 497)
        Me.txtCN2A.Name = "txtCN2A"
        Me.txtCN2A.Size = New System.Drawing.Size(59, 20)
        Me.txtCN2A.TabIndex = 157
        '
        'txtCN2B
        '
        Me.txtCN2B.Location = New System.Drawing.Point(327, 496)
        Me.txtCN2B.Name = "txtCN2B"
        Me.txtCN2B.Size = New System.Drawing.Size(59, 20)
        Me.txtCN2B.TabIndex = 159
        '
        'txtCN2C
        '
        Me.txtCN2C.Location = New System.Drawing.Point(445, 496)
        Me.txtCN2C.Name = "txtCN2C"
        Me.txtCN2C.Size = New System.Drawing.Size(59, 20)
        Me.txtCN2C.TabIndex = 161
        '
        'txtCN2D
        '
        Me.txtCN2D.Location = New System.Drawing.Point(562, 496)
        Me.txtCN2D.Name = "txtCN2D"
        Me.txtCN2D.Size = New System.Drawing.Size(59, 20)
        Me.txtCN2D.TabIndex = 163
        '
        'cmdEllisa
        '
        Me.cmdEllisa.Enabled = False
        Me.cmdEllisa.Location = New System.Drawing.Point(638, 27)
        Me.cmdEllisa.Name = "cmdEllisa"
        Me.cmdEllisa.Size = New System.Drawing.Size(75, 23)
        Me.cmdEllisa.TabIndex = 164
        Me.cmdEllisa.Text = "Ellisa"
        Me.cmdEllisa.UseVisualStyleBackColor = True
        Me.cmdEllisa.Visible = False
        '
        'frmCropEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 652)
        Me.Controls.Add(Me.cmdEllisa)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.txtCN2D)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.txtCN2C)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtCN2B)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.txtCN2A)
        Me.Controls.Add(Me.chkUpdateMaster)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.cmdOPS_NAME)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(OPS_NAMELabel)
        Me.Controls.Add(Me.txtOPS_NAME)
        Me.Controls.Add(RTPRT2Label)
        Me.Controls.Add(Me.txtRTPRT2)
        Me.Controls.Add(RTPRT1Label)
        Me.Controls.Add(Me.txtRTPRT1)
        Me.Controls.Add(CHTYRLabel)
        Me.Controls.Add(Me.txtCHTYR)
        Me.Controls.Add(DMPHTLabel)
        Me.Controls.Add(Me.txtDMPHT)
        Me.Controls.Add(DORMNTLabel)
        Me.Controls.Add(Me.txtDORMNT)
        Me.Controls.Add(EXTINCLabel)
        Me.Controls.Add(Me.txtEXTINC)
        Me.Controls.Add(WAC2Label)
        Me.Controls.Add(Me.txtWAC2)
        Me.Controls.Add(GSILabel)
        Me.Controls.Add(Me.txtGSI)
        Me.Controls.Add(SM42Label)
        Me.Controls.Add(Me.txtSM42)
        Me.Controls.Add(VPD2Label)
        Me.Controls.Add(Me.txtVPD2)
        Me.Controls.Add(VPTHLabel)
        Me.Controls.Add(Me.txtVPTH)
        Me.Controls.Add(CLAIYRLabel)
        Me.Controls.Add(Me.txtCLAIYR)
        Me.Controls.Add(FRST2Label)
        Me.Controls.Add(Me.txtFRST2)
        Me.Controls.Add(FRST1Label)
        Me.Controls.Add(Me.txtFRST1)
        Me.Controls.Add(IDCLabel)
        Me.Controls.Add(Me.cboIDC)
        Me.Controls.Add(BW3Label)
        Me.Controls.Add(Me.txtBW3)
        Me.Controls.Add(BW2Label)
        Me.Controls.Add(Me.txtBW2)
        Me.Controls.Add(BW1Label)
        Me.Controls.Add(Me.txtBW1)
        Me.Controls.Add(BP3Label)
        Me.Controls.Add(Me.txtBP3)
        Me.Controls.Add(BP2Label)
        Me.Controls.Add(Me.txtBP2)
        Me.Controls.Add(BP1Label)
        Me.Controls.Add(Me.txtBP1)
        Me.Controls.Add(BN3Label)
        Me.Controls.Add(Me.txtBN3)
        Me.Controls.Add(BN2Label)
        Me.Controls.Add(Me.txtBN2)
        Me.Controls.Add(BN1Label)
        Me.Controls.Add(Me.txtBN1)
        Me.Controls.Add(WCYLabel)
        Me.Controls.Add(Me.txtWCY)
        Me.Controls.Add(PRYLabel)
        Me.Controls.Add(Me.txtPRY)
        Me.Controls.Add(COSDLabel)
        Me.Controls.Add(Me.txtCOSD)
        Me.Controls.Add(PSTLabel)
        Me.Controls.Add(Me.txtPST)
        Me.Controls.Add(WSYFLabel)
        Me.Controls.Add(Me.txtWSYF)
        Me.Controls.Add(CPYLabel)
        Me.Controls.Add(Me.txtCPY)
        Me.Controls.Add(CNYLabel)
        Me.Controls.Add(Me.txtCNY)
        Me.Controls.Add(CVMLabel)
        Me.Controls.Add(Me.txtCVM)
        Me.Controls.Add(PPL2Label)
        Me.Controls.Add(Me.txtPPL2)
        Me.Controls.Add(RDMXLabel)
        Me.Controls.Add(Me.txtRDMX)
        Me.Controls.Add(HMXLabel)
        Me.Controls.Add(Me.txtHMX)
        Me.Controls.Add(SDWLabel)
        Me.Controls.Add(Me.txtSDW)
        Me.Controls.Add(CAFLabel)
        Me.Controls.Add(Me.txtCAF)
        Me.Controls.Add(PPL1Label)
        Me.Controls.Add(Me.txtPPL1)
        Me.Controls.Add(ALTLabel)
        Me.Controls.Add(Me.txtALT)
        Me.Controls.Add(RBMDLabel)
        Me.Controls.Add(Me.txtRBMD)
        Me.Controls.Add(RLADLabel)
        Me.Controls.Add(Me.txtRLAD)
        Me.Controls.Add(DLAP2Label)
        Me.Controls.Add(Me.txtDLAP2)
        Me.Controls.Add(DLAP1Label)
        Me.Controls.Add(Me.txtDLAP1)
        Me.Controls.Add(DLAILabel)
        Me.Controls.Add(Me.txtDLAI)
        Me.Controls.Add(DMLALabel)
        Me.Controls.Add(Me.txtDMLA)
        Me.Controls.Add(TGLabel)
        Me.Controls.Add(Me.txtTG)
        Me.Controls.Add(TBLabel)
        Me.Controls.Add(Me.txtTB)
        Me.Controls.Add(HILabel)
        Me.Controls.Add(Me.txtHI)
        Me.Controls.Add(WALabel)
        Me.Controls.Add(Me.txtWA)
        Me.Controls.Add(CPNMLabel)
        Me.Controls.Add(Me.txtCPNM)
        Me.Controls.Add(CNUMLabel)
        Me.Controls.Add(Me.txtCNUM)
        Me.Controls.Add(CROPNAMELabel)
        Me.Controls.Add(Me.lstCROPNAME)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCropEdit"
        Me.Text = "Edit Crop Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
