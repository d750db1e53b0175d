Namespace Almanac
Partial Class frmRunEdit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim RUN_NAMELabel As System.Windows.Forms.Label
        Dim TITLE2Label As System.Windows.Forms.Label
        Dim TITLE3Label As System.Windows.Forms.Label
        Dim NBYRLabel As System.Windows.Forms.Label
        Dim IYRLabel As System.Windows.Forms.Label
        Dim IBMLabel As System.Windows.Forms.Label
        Dim IDMLabel As System.Windows.Forms.Label
        Dim NIPDLabel As System.Windows.Forms.Label
        Dim IPDLabel As System.Windows.Forms.Label
        Dim NGNLabel As System.Windows.Forms.Label
        Dim IGNLabel As System.Windows.Forms.Label
        Dim IGSDLabel As System.Windows.Forms.Label
        Dim ETLabel As System.Windows.Forms.Label
        Dim DALabel As System.Windows.Forms.Label
        Dim CN2Label As System.Windows.Forms.Label
        Dim CHLLabel As System.Windows.Forms.Label
        Dim CHSLabel As System.Windows.Forms.Label
        Dim CHNLabel As System.Windows.Forms.Label
        Dim SNLabel As System.Windows.Forms.Label
        Dim APMLabel As System.Windows.Forms.Label
        Dim YLTLabel As System.Windows.Forms.Label
        Dim ELEVLabel As System.Windows.Forms.Label
        Dim SNOLabel As System.Windows.Forms.Label
        Dim RCNLabel As System.Windows.Forms.Label
        Dim RTNLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim SLabel As System.Windows.Forms.Label
        Dim PECLabel As System.Windows.Forms.Label
        Dim EQLabel As System.Windows.Forms.Label
        Dim TP5Label As System.Windows.Forms.Label
        Dim TP6Label As System.Windows.Forms.Label
        Dim TP24Label As System.Windows.Forms.Label
        Dim BTALabel As System.Windows.Forms.Label
        Dim EXPKLabel As System.Windows.Forms.Label
        Dim FLLabel As System.Windows.Forms.Label
        Dim FWLabel As System.Windows.Forms.Label
        Dim ANGLabel As System.Windows.Forms.Label
        Dim STDLabel As System.Windows.Forms.Label
        Dim SWVLabel As System.Windows.Forms.Label
        Dim CFLabel As System.Windows.Forms.Label
        Dim ACWLabel As System.Windows.Forms.Label
        Dim WPM_IDLabel As System.Windows.Forms.Label
        Dim STATIONLabel As System.Windows.Forms.Label
        Dim WND_IDLabel As System.Windows.Forms.Label
        Dim STATIONLabel1 As System.Windows.Forms.Label
        Dim STATELabel As System.Windows.Forms.Label
        Dim STATELabel1 As System.Windows.Forms.Label
        Dim RUN_IDLabel As System.Windows.Forms.Label
        Dim MUNAMELabel As System.Windows.Forms.Label
        Dim MUSYMLabel As System.Windows.Forms.Label
        Dim COMPNAMELabel As System.Windows.Forms.Label
        Dim NLAYERLabel As System.Windows.Forms.Label
        Dim HSGLabel As System.Windows.Forms.Label
        Dim SALBLabel As System.Windows.Forms.Label
        Dim TSLALabel As System.Windows.Forms.Label
        Dim ZQTLabel As System.Windows.Forms.Label
        Dim ZFLabel As System.Windows.Forms.Label
        Dim FFCLabel As System.Windows.Forms.Label
        Dim WTMNLabel As System.Windows.Forms.Label
        Dim WTMXLabel As System.Windows.Forms.Label
        Dim WTBLLabel As System.Windows.Forms.Label
        Dim XIDSLabel As System.Windows.Forms.Label
        Dim RFTTLabel As System.Windows.Forms.Label
        Dim LAYERLabel As System.Windows.Forms.Label
        Dim ZLabel As System.Windows.Forms.Label
        Dim BDLabel As System.Windows.Forms.Label
        Dim ULabel As System.Windows.Forms.Label
        Dim FCLabel As System.Windows.Forms.Label
        Dim SANLabel As System.Windows.Forms.Label
        Dim SILLabel As System.Windows.Forms.Label
        Dim WNLabel As System.Windows.Forms.Label
        Dim PHLabel As System.Windows.Forms.Label
        Dim SMBLabel As System.Windows.Forms.Label
        Dim CBNLabel As System.Windows.Forms.Label
        Dim CACLabel As System.Windows.Forms.Label
        Dim CECLabel As System.Windows.Forms.Label
        Dim ROKLabel As System.Windows.Forms.Label
        Dim WNO3Label As System.Windows.Forms.Label
        Dim APLabel As System.Windows.Forms.Label
        Dim RSDLabel As System.Windows.Forms.Label
        Dim BDDLabel As System.Windows.Forms.Label
        Dim PSPLabel As System.Windows.Forms.Label
        Dim SCLabel As System.Windows.Forms.Label
        Dim RTLabel As System.Windows.Forms.Label
        Dim WPLabel As System.Windows.Forms.Label
        Dim PROJ_IDLabel As System.Windows.Forms.Label
        Dim SOIL_IDLabel As System.Windows.Forms.Label
        Dim NAMELabel As System.Windows.Forms.Label
        Dim DESCLabel As System.Windows.Forms.Label
        Dim NROLabel As System.Windows.Forms.Label
        Dim NIRRLabel As System.Windows.Forms.Label
        Dim IRRLabel As System.Windows.Forms.Label
        Dim IRILabel As System.Windows.Forms.Label
        Dim IFALabel As System.Windows.Forms.Label
        Dim LMLabel As System.Windows.Forms.Label
        Dim IFDLabel As System.Windows.Forms.Label
        Dim IDRLabel As System.Windows.Forms.Label
        Dim IFFRLabel As System.Windows.Forms.Label
        Dim BIRLabel As System.Windows.Forms.Label
        Dim EFILabel As System.Windows.Forms.Label
        Dim VIMXLabel As System.Windows.Forms.Label
        Dim ARMNLabel As System.Windows.Forms.Label
        Dim ARMXLabel As System.Windows.Forms.Label
        Dim BFTLabel As System.Windows.Forms.Label
        Dim FNPLabel As System.Windows.Forms.Label
        Dim FMXLabel As System.Windows.Forms.Label
        Dim DRTLabel As System.Windows.Forms.Label
        Dim FDSFLabel As System.Windows.Forms.Label
        Dim MGT_IDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunEdit))
        Me.tbRun = New System.Windows.Forms.TabControl
        Me.tpRunInfo = New System.Windows.Forms.TabPage
        Me.txtCO2 = New System.Windows.Forms.TextBox
        Me.txtPRNT_ID = New System.Windows.Forms.TextBox
        Me.txtPROJ_ID = New System.Windows.Forms.TextBox
        Me.txtRUN_ID = New System.Windows.Forms.TextBox
        Me.txtET = New System.Windows.Forms.TextBox
        Me.txtIGSD = New System.Windows.Forms.TextBox
        Me.txtIGN = New System.Windows.Forms.TextBox
        Me.txtNGN = New System.Windows.Forms.TextBox
        Me.txtIPD = New System.Windows.Forms.TextBox
        Me.txtNIPD = New System.Windows.Forms.TextBox
        Me.txtIDM = New System.Windows.Forms.TextBox
        Me.txtIBM = New System.Windows.Forms.TextBox
        Me.txtIYR = New System.Windows.Forms.TextBox
        Me.txtNBYR = New System.Windows.Forms.TextBox
        Me.txtTITLE3 = New System.Windows.Forms.TextBox
        Me.txtTITLE2 = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.lstRUN_NAME = New System.Windows.Forms.ListBox
        Me.tpSiteInfo = New System.Windows.Forms.TabPage
        Me.grpWeather = New System.Windows.Forms.GroupBox
        Me.cmdSelWND = New System.Windows.Forms.Button
        Me.cmdSelWPM = New System.Windows.Forms.Button
        Me.txtWTH = New System.Windows.Forms.TextBox
        Me.txtSTATE_WND = New System.Windows.Forms.TextBox
        Me.txtSTATE = New System.Windows.Forms.TextBox
        Me.txtSTATION_WND = New System.Windows.Forms.TextBox
        Me.txtWND_ID = New System.Windows.Forms.TextBox
        Me.txtSTATION = New System.Windows.Forms.TextBox
        Me.txtWPM_ID = New System.Windows.Forms.TextBox
        Me.txtACW = New System.Windows.Forms.TextBox
        Me.txtCF = New System.Windows.Forms.TextBox
        Me.txtSWV = New System.Windows.Forms.TextBox
        Me.txtEXPK = New System.Windows.Forms.TextBox
        Me.txtBTA = New System.Windows.Forms.TextBox
        Me.txtTP24 = New System.Windows.Forms.TextBox
        Me.txtTP6 = New System.Windows.Forms.TextBox
        Me.txtTP5 = New System.Windows.Forms.TextBox
        Me.grpFieldChar = New System.Windows.Forms.GroupBox
        Me.txtSTD = New System.Windows.Forms.TextBox
        Me.txtANG = New System.Windows.Forms.TextBox
        Me.txtFW = New System.Windows.Forms.TextBox
        Me.txtFL = New System.Windows.Forms.TextBox
        Me.txtEQ = New System.Windows.Forms.TextBox
        Me.txtSNO = New System.Windows.Forms.TextBox
        Me.txtDA = New System.Windows.Forms.TextBox
        Me.txtPEC = New System.Windows.Forms.TextBox
        Me.txtCN2 = New System.Windows.Forms.TextBox
        Me.txtS = New System.Windows.Forms.TextBox
        Me.txtCHL = New System.Windows.Forms.TextBox
        Me.txtSL = New System.Windows.Forms.TextBox
        Me.txtCHS = New System.Windows.Forms.TextBox
        Me.txtRTN = New System.Windows.Forms.TextBox
        Me.txtCHN = New System.Windows.Forms.TextBox
        Me.txtRCN = New System.Windows.Forms.TextBox
        Me.txtSN = New System.Windows.Forms.TextBox
        Me.txtAPM = New System.Windows.Forms.TextBox
        Me.txtELEV = New System.Windows.Forms.TextBox
        Me.txtYLT = New System.Windows.Forms.TextBox
        Me.tpSoilComp = New System.Windows.Forms.TabPage
        Me.cmdSelSoil = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtSOIL_ID = New System.Windows.Forms.TextBox
        Me.txtWP = New System.Windows.Forms.TextBox
        Me.txtRT = New System.Windows.Forms.TextBox
        Me.txtSC = New System.Windows.Forms.TextBox
        Me.txtPSP = New System.Windows.Forms.TextBox
        Me.txtBDD = New System.Windows.Forms.TextBox
        Me.txtRSD = New System.Windows.Forms.TextBox
        Me.txtAP = New System.Windows.Forms.TextBox
        Me.txtWNO3 = New System.Windows.Forms.TextBox
        Me.txtROK = New System.Windows.Forms.TextBox
        Me.txtCEC = New System.Windows.Forms.TextBox
        Me.txtCAC = New System.Windows.Forms.TextBox
        Me.txtCBN = New System.Windows.Forms.TextBox
        Me.txtSMB = New System.Windows.Forms.TextBox
        Me.txtPH = New System.Windows.Forms.TextBox
        Me.txtWN = New System.Windows.Forms.TextBox
        Me.txtSIL = New System.Windows.Forms.TextBox
        Me.txtSAN = New System.Windows.Forms.TextBox
        Me.txtFC = New System.Windows.Forms.TextBox
        Me.cboLAYER = New System.Windows.Forms.ComboBox
        Me.txtU = New System.Windows.Forms.TextBox
        Me.txtBD = New System.Windows.Forms.TextBox
        Me.txtZ = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtRFTT = New System.Windows.Forms.TextBox
        Me.txtXIDS = New System.Windows.Forms.TextBox
        Me.txtWTBL = New System.Windows.Forms.TextBox
        Me.txtWTMX = New System.Windows.Forms.TextBox
        Me.txtWTMN = New System.Windows.Forms.TextBox
        Me.txtFFC = New System.Windows.Forms.TextBox
        Me.txtZF = New System.Windows.Forms.TextBox
        Me.txtZQT = New System.Windows.Forms.TextBox
        Me.txtTSLA = New System.Windows.Forms.TextBox
        Me.txtSALB = New System.Windows.Forms.TextBox
        Me.txtHSG = New System.Windows.Forms.TextBox
        Me.txtNLAYER = New System.Windows.Forms.TextBox
        Me.txtCOMPNAME = New System.Windows.Forms.TextBox
        Me.txtMUNAME = New System.Windows.Forms.TextBox
        Me.txtMUSYM = New System.Windows.Forms.TextBox
        Me.tpMgt = New System.Windows.Forms.TabPage
        Me.cmdMgtOp = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtMGT_ID = New System.Windows.Forms.TextBox
        Me.txtNRO = New System.Windows.Forms.TextBox
        Me.txtBIR = New System.Windows.Forms.TextBox
        Me.txtFDSF = New System.Windows.Forms.TextBox
        Me.txtEFI = New System.Windows.Forms.TextBox
        Me.txtNIRR = New System.Windows.Forms.TextBox
        Me.txtIFFR = New System.Windows.Forms.TextBox
        Me.txtDRT = New System.Windows.Forms.TextBox
        Me.txtVIMX = New System.Windows.Forms.TextBox
        Me.txtIRR = New System.Windows.Forms.TextBox
        Me.txtIDR = New System.Windows.Forms.TextBox
        Me.txtFMX = New System.Windows.Forms.TextBox
        Me.txtARMN = New System.Windows.Forms.TextBox
        Me.txtIRI = New System.Windows.Forms.TextBox
        Me.txtIFD = New System.Windows.Forms.TextBox
        Me.txtFNP = New System.Windows.Forms.TextBox
        Me.txtARMX = New System.Windows.Forms.TextBox
        Me.txtIFA = New System.Windows.Forms.TextBox
        Me.txtLM = New System.Windows.Forms.TextBox
        Me.txtBFT = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dgMGT_OPS = New System.Windows.Forms.DataGridView
        Me.txtDESC = New System.Windows.Forms.TextBox
        Me.txtNAME = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtGZLM = New System.Windows.Forms.TextBox
        RUN_NAMELabel = New System.Windows.Forms.Label
        TITLE2Label = New System.Windows.Forms.Label
        TITLE3Label = New System.Windows.Forms.Label
        NBYRLabel = New System.Windows.Forms.Label
        IYRLabel = New System.Windows.Forms.Label
        IBMLabel = New System.Windows.Forms.Label
        IDMLabel = New System.Windows.Forms.Label
        NIPDLabel = New System.Windows.Forms.Label
        IPDLabel = New System.Windows.Forms.Label
        NGNLabel = New System.Windows.Forms.Label
        IGNLabel = New System.Windows.Forms.Label
        IGSDLabel = New System.Windows.Forms.Label
        ETLabel = New System.Windows.Forms.Label
        DALabel = New System.Windows.Forms.Label
        CN2Label = New System.Windows.Forms.Label
        CHLLabel = New System.Windows.Forms.Label
        CHSLabel = New System.Windows.Forms.Label
        CHNLabel = New System.Windows.Forms.Label
        SNLabel = New System.Windows.Forms.Label
        APMLabel = New System.Windows.Forms.Label
        YLTLabel = New System.Windows.Forms.Label
        ELEVLabel = New System.Windows.Forms.Label
        SNOLabel = New System.Windows.Forms.Label
        RCNLabel = New System.Windows.Forms.Label
        RTNLabel = New System.Windows.Forms.Label
        SLLabel = New System.Windows.Forms.Label
        SLabel = New System.Windows.Forms.Label
        PECLabel = New System.Windows.Forms.Label
        EQLabel = New System.Windows.Forms.Label
        TP5Label = New System.Windows.Forms.Label
        TP6Label = New System.Windows.Forms.Label
        TP24Label = New System.Windows.Forms.Label
        BTALabel = New System.Windows.Forms.Label
        EXPKLabel = New System.Windows.Forms.Label
        FLLabel = New System.Windows.Forms.Label
        FWLabel = New System.Windows.Forms.Label
        ANGLabel = New System.Windows.Forms.Label
        STDLabel = New System.Windows.Forms.Label
        SWVLabel = New System.Windows.Forms.Label
        CFLabel = New System.Windows.Forms.Label
        ACWLabel = New System.Windows.Forms.Label
        WPM_IDLabel = New System.Windows.Forms.Label
        STATIONLabel = New System.Windows.Forms.Label
        WND_IDLabel = New System.Windows.Forms.Label
        STATIONLabel1 = New System.Windows.Forms.Label
        STATELabel = New System.Windows.Forms.Label
        STATELabel1 = New System.Windows.Forms.Label
        RUN_IDLabel = New System.Windows.Forms.Label
        MUNAMELabel = New System.Windows.Forms.Label
        MUSYMLabel = New System.Windows.Forms.Label
        COMPNAMELabel = New System.Windows.Forms.Label
        NLAYERLabel = New System.Windows.Forms.Label
        HSGLabel = New System.Windows.Forms.Label
        SALBLabel = New System.Windows.Forms.Label
        TSLALabel = New System.Windows.Forms.Label
        ZQTLabel = New System.Windows.Forms.Label
        ZFLabel = New System.Windows.Forms.Label
        FFCLabel = New System.Windows.Forms.Label
        WTMNLabel = New System.Windows.Forms.Label
        WTMXLabel = New System.Windows.Forms.Label
        WTBLLabel = New System.Windows.Forms.Label
        XIDSLabel = New System.Windows.Forms.Label
        RFTTLabel = New System.Windows.Forms.Label
        LAYERLabel = New System.Windows.Forms.Label
        ZLabel = New System.Windows.Forms.Label
        BDLabel = New System.Windows.Forms.Label
        ULabel = New System.Windows.Forms.Label
        FCLabel = New System.Windows.Forms.Label
        SANLabel = New System.Windows.Forms.Label
        SILLabel = New System.Windows.Forms.Label
        WNLabel = New System.Windows.Forms.Label
        PHLabel = New System.Windows.Forms.Label
        SMBLabel = New System.Windows.Forms.Label
        CBNLabel = New System.Windows.Forms.Label
        CACLabel = New System.Windows.Forms.Label
        CECLabel = New System.Windows.Forms.Label
        ROKLabel = New System.Windows.Forms.Label
        WNO3Label = New System.Windows.Forms.Label
        APLabel = New System.Windows.Forms.Label
        RSDLabel = New System.Windows.Forms.Label
        BDDLabel = New System.Windows.Forms.Label
        PSPLabel = New System.Windows.Forms.Label
        SCLabel = New System.Windows.Forms.Label
        RTLabel = New System.Windows.Forms.Label
        WPLabel = New System.Windows.Forms.Label
        PROJ_IDLabel = New System.Windows.Forms.Label
        SOIL_IDLabel = New System.Windows.Forms.Label
        NAMELabel = New System.Windows.Forms.Label
        DESCLabel = New System.Windows.Forms.Label
        NROLabel = New System.Windows.Forms.Label
        NIRRLabel = New System.Windows.Forms.Label
        IRRLabel = New System.Windows.Forms.Label
        IRILabel = New System.Windows.Forms.Label
        IFALabel = New System.Windows.Forms.Label
        LMLabel = New System.Windows.Forms.Label
        IFDLabel = New System.Windows.Forms.Label
        IDRLabel = New System.Windows.Forms.Label
        IFFRLabel = New System.Windows.Forms.Label
        BIRLabel = New System.Windows.Forms.Label
        EFILabel = New System.Windows.Forms.Label
        VIMXLabel = New System.Windows.Forms.Label
        ARMNLabel = New System.Windows.Forms.Label
        ARMXLabel = New System.Windows.Forms.Label
        BFTLabel = New System.Windows.Forms.Label
        FNPLabel = New System.Windows.Forms.Label
        FMXLabel = New System.Windows.Forms.Label
        DRTLabel = New System.Windows.Forms.Label
        FDSFLabel = New System.Windows.Forms.Label
        MGT_IDLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Me.tbRun.SuspendLayout()
        Me.tpRunInfo.SuspendLayout()
        Me.tpSiteInfo.SuspendLayout()
        Me.grpWeather.SuspendLayout()
        Me.grpFieldChar.SuspendLayout()
        Me.tpSoilComp.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpMgt.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgMGT_OPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RUN_NAMELabel
        '
        RUN_NAMELabel.AutoSize = True
        RUN_NAMELabel.Location = New System.Drawing.Point(14, 7)
        RUN_NAMELabel.Name = "RUN_NAMELabel"
        RUN_NAMELabel.Size = New System.Drawing.Size(83, 13)
        RUN_NAMELabel.TabIndex = 0
        RUN_NAMELabel.Text = "Scenario Name:"
        '
        'TITLE2Label
        '
        TITLE2Label.AutoSize = True
        TITLE2Label.Location = New System.Drawing.Point(203, 55)
        TITLE2Label.Name = "TITLE2Label"
        TITLE2Label.Size = New System.Drawing.Size(63, 13)
        TITLE2Label.TabIndex = 110
        TITLE2Label.Text = "Comment 1:"
        '
        'TITLE3Label
        '
        TITLE3Label.AutoSize = True
        TITLE3Label.Location = New System.Drawing.Point(203, 85)
        TITLE3Label.Name = "TITLE3Label"
        TITLE3Label.Size = New System.Drawing.Size(63, 13)
        TITLE3Label.TabIndex = 111
        TITLE3Label.Text = "Comment 2:"
        '
        'NBYRLabel
        '
        NBYRLabel.AutoSize = True
        NBYRLabel.ForeColor = System.Drawing.Color.ForestGreen
        NBYRLabel.Location = New System.Drawing.Point(221, 116)
        NBYRLabel.Name = "NBYRLabel"
        NBYRLabel.Size = New System.Drawing.Size(40, 13)
        NBYRLabel.TabIndex = 112
        NBYRLabel.Text = "NBYR:"
        '
        'IYRLabel
        '
        IYRLabel.AutoSize = True
        IYRLabel.Location = New System.Drawing.Point(233, 142)
        IYRLabel.Name = "IYRLabel"
        IYRLabel.Size = New System.Drawing.Size(28, 13)
        IYRLabel.TabIndex = 113
        IYRLabel.Text = "IYR:"
        '
        'IBMLabel
        '
        IBMLabel.AutoSize = True
        IBMLabel.Location = New System.Drawing.Point(232, 168)
        IBMLabel.Name = "IBMLabel"
        IBMLabel.Size = New System.Drawing.Size(29, 13)
        IBMLabel.TabIndex = 114
        IBMLabel.Text = "IBM:"
        '
        'IDMLabel
        '
        IDMLabel.AutoSize = True
        IDMLabel.Location = New System.Drawing.Point(231, 194)
        IDMLabel.Name = "IDMLabel"
        IDMLabel.Size = New System.Drawing.Size(30, 13)
        IDMLabel.TabIndex = 115
        IDMLabel.Text = "IDM:"
        '
        'NIPDLabel
        '
        NIPDLabel.AutoSize = True
        NIPDLabel.Location = New System.Drawing.Point(225, 220)
        NIPDLabel.Name = "NIPDLabel"
        NIPDLabel.Size = New System.Drawing.Size(36, 13)
        NIPDLabel.TabIndex = 116
        NIPDLabel.Text = "NIPD:"
        '
        'IPDLabel
        '
        IPDLabel.AutoSize = True
        IPDLabel.Location = New System.Drawing.Point(380, 116)
        IPDLabel.Name = "IPDLabel"
        IPDLabel.Size = New System.Drawing.Size(28, 13)
        IPDLabel.TabIndex = 117
        IPDLabel.Text = "IPD:"
        '
        'NGNLabel
        '
        NGNLabel.AutoSize = True
        NGNLabel.Location = New System.Drawing.Point(374, 142)
        NGNLabel.Name = "NGNLabel"
        NGNLabel.Size = New System.Drawing.Size(34, 13)
        NGNLabel.TabIndex = 118
        NGNLabel.Text = "NGN:"
        '
        'IGNLabel
        '
        IGNLabel.AutoSize = True
        IGNLabel.Location = New System.Drawing.Point(379, 168)
        IGNLabel.Name = "IGNLabel"
        IGNLabel.Size = New System.Drawing.Size(29, 13)
        IGNLabel.TabIndex = 119
        IGNLabel.Text = "IGN:"
        '
        'IGSDLabel
        '
        IGSDLabel.AutoSize = True
        IGSDLabel.Location = New System.Drawing.Point(372, 194)
        IGSDLabel.Name = "IGSDLabel"
        IGSDLabel.Size = New System.Drawing.Size(36, 13)
        IGSDLabel.TabIndex = 120
        IGSDLabel.Text = "IGSD:"
        '
        'ETLabel
        '
        ETLabel.AutoSize = True
        ETLabel.Location = New System.Drawing.Point(384, 218)
        ETLabel.Name = "ETLabel"
        ETLabel.Size = New System.Drawing.Size(24, 13)
        ETLabel.TabIndex = 121
        ETLabel.Text = "ET:"
        '
        'DALabel
        '
        DALabel.AutoSize = True
        DALabel.Location = New System.Drawing.Point(14, 20)
        DALabel.Name = "DALabel"
        DALabel.Size = New System.Drawing.Size(25, 13)
        DALabel.TabIndex = 0
        DALabel.Text = "DA:"
        '
        'CN2Label
        '
        CN2Label.AutoSize = True
        CN2Label.ForeColor = System.Drawing.Color.ForestGreen
        CN2Label.Location = New System.Drawing.Point(150, 20)
        CN2Label.Name = "CN2Label"
        CN2Label.Size = New System.Drawing.Size(31, 13)
        CN2Label.TabIndex = 2
        CN2Label.Text = "CN2:"
        '
        'CHLLabel
        '
        CHLLabel.AutoSize = True
        CHLLabel.Location = New System.Drawing.Point(297, 20)
        CHLLabel.Name = "CHLLabel"
        CHLLabel.Size = New System.Drawing.Size(31, 13)
        CHLLabel.TabIndex = 4
        CHLLabel.Text = "CHL:"
        '
        'CHSLabel
        '
        CHSLabel.AutoSize = True
        CHSLabel.Location = New System.Drawing.Point(447, 20)
        CHSLabel.Name = "CHSLabel"
        CHSLabel.Size = New System.Drawing.Size(32, 13)
        CHSLabel.TabIndex = 6
        CHSLabel.Text = "CHS:"
        '
        'CHNLabel
        '
        CHNLabel.AutoSize = True
        CHNLabel.Location = New System.Drawing.Point(6, 46)
        CHNLabel.Name = "CHNLabel"
        CHNLabel.Size = New System.Drawing.Size(33, 13)
        CHNLabel.TabIndex = 8
        CHNLabel.Text = "CHN:"
        '
        'SNLabel
        '
        SNLabel.AutoSize = True
        SNLabel.Location = New System.Drawing.Point(156, 46)
        SNLabel.Name = "SNLabel"
        SNLabel.Size = New System.Drawing.Size(25, 13)
        SNLabel.TabIndex = 10
        SNLabel.Text = "SN:"
        '
        'APMLabel
        '
        APMLabel.AutoSize = True
        APMLabel.Location = New System.Drawing.Point(295, 46)
        APMLabel.Name = "APMLabel"
        APMLabel.Size = New System.Drawing.Size(33, 13)
        APMLabel.TabIndex = 12
        APMLabel.Text = "APM:"
        '
        'YLTLabel
        '
        YLTLabel.AutoSize = True
        YLTLabel.Location = New System.Drawing.Point(449, 46)
        YLTLabel.Name = "YLTLabel"
        YLTLabel.Size = New System.Drawing.Size(30, 13)
        YLTLabel.TabIndex = 14
        YLTLabel.Text = "YLT:"
        '
        'ELEVLabel
        '
        ELEVLabel.AutoSize = True
        ELEVLabel.ForeColor = System.Drawing.Color.ForestGreen
        ELEVLabel.Location = New System.Drawing.Point(2, 72)
        ELEVLabel.Name = "ELEVLabel"
        ELEVLabel.Size = New System.Drawing.Size(37, 13)
        ELEVLabel.TabIndex = 16
        ELEVLabel.Text = "ELEV:"
        '
        'SNOLabel
        '
        SNOLabel.AutoSize = True
        SNOLabel.Location = New System.Drawing.Point(148, 72)
        SNOLabel.Name = "SNOLabel"
        SNOLabel.Size = New System.Drawing.Size(33, 13)
        SNOLabel.TabIndex = 18
        SNOLabel.Text = "SNO:"
        '
        'RCNLabel
        '
        RCNLabel.AutoSize = True
        RCNLabel.Location = New System.Drawing.Point(295, 72)
        RCNLabel.Name = "RCNLabel"
        RCNLabel.Size = New System.Drawing.Size(33, 13)
        RCNLabel.TabIndex = 20
        RCNLabel.Text = "RCN:"
        '
        'RTNLabel
        '
        RTNLabel.AutoSize = True
        RTNLabel.Location = New System.Drawing.Point(446, 72)
        RTNLabel.Name = "RTNLabel"
        RTNLabel.Size = New System.Drawing.Size(33, 13)
        RTNLabel.TabIndex = 22
        RTNLabel.Text = "RTN:"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.ForeColor = System.Drawing.SystemColors.ControlText
        SLLabel.Location = New System.Drawing.Point(16, 98)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(23, 13)
        SLLabel.TabIndex = 24
        SLLabel.Text = "SL:"
        '
        'SLabel
        '
        SLabel.AutoSize = True
        SLabel.ForeColor = System.Drawing.Color.ForestGreen
        SLabel.Location = New System.Drawing.Point(164, 98)
        SLabel.Name = "SLabel"
        SLabel.Size = New System.Drawing.Size(17, 13)
        SLabel.TabIndex = 26
        SLabel.Text = "S:"
        '
        'PECLabel
        '
        PECLabel.AutoSize = True
        PECLabel.Location = New System.Drawing.Point(297, 98)
        PECLabel.Name = "PECLabel"
        PECLabel.Size = New System.Drawing.Size(31, 13)
        PECLabel.TabIndex = 28
        PECLabel.Text = "PEC:"
        '
        'EQLabel
        '
        EQLabel.AutoSize = True
        EQLabel.Location = New System.Drawing.Point(454, 98)
        EQLabel.Name = "EQLabel"
        EQLabel.Size = New System.Drawing.Size(25, 13)
        EQLabel.TabIndex = 30
        EQLabel.Text = "EQ:"
        '
        'TP5Label
        '
        TP5Label.AutoSize = True
        TP5Label.Location = New System.Drawing.Point(9, 22)
        TP5Label.Name = "TP5Label"
        TP5Label.Size = New System.Drawing.Size(30, 13)
        TP5Label.TabIndex = 0
        TP5Label.Text = "TP5:"
        '
        'TP6Label
        '
        TP6Label.AutoSize = True
        TP6Label.Location = New System.Drawing.Point(151, 22)
        TP6Label.Name = "TP6Label"
        TP6Label.Size = New System.Drawing.Size(30, 13)
        TP6Label.TabIndex = 2
        TP6Label.Text = "TP6:"
        '
        'TP24Label
        '
        TP24Label.AutoSize = True
        TP24Label.Location = New System.Drawing.Point(292, 22)
        TP24Label.Name = "TP24Label"
        TP24Label.Size = New System.Drawing.Size(36, 13)
        TP24Label.TabIndex = 4
        TP24Label.Text = "TP24:"
        '
        'BTALabel
        '
        BTALabel.AutoSize = True
        BTALabel.Location = New System.Drawing.Point(448, 22)
        BTALabel.Name = "BTALabel"
        BTALabel.Size = New System.Drawing.Size(31, 13)
        BTALabel.TabIndex = 6
        BTALabel.Text = "BTA:"
        '
        'EXPKLabel
        '
        EXPKLabel.AutoSize = True
        EXPKLabel.Location = New System.Drawing.Point(1, 48)
        EXPKLabel.Name = "EXPKLabel"
        EXPKLabel.Size = New System.Drawing.Size(38, 13)
        EXPKLabel.TabIndex = 8
        EXPKLabel.Text = "EXPK:"
        '
        'FLLabel
        '
        FLLabel.AutoSize = True
        FLLabel.Location = New System.Drawing.Point(17, 124)
        FLLabel.Name = "FLLabel"
        FLLabel.Size = New System.Drawing.Size(22, 13)
        FLLabel.TabIndex = 32
        FLLabel.Text = "FL:"
        '
        'FWLabel
        '
        FWLabel.AutoSize = True
        FWLabel.Location = New System.Drawing.Point(154, 124)
        FWLabel.Name = "FWLabel"
        FWLabel.Size = New System.Drawing.Size(27, 13)
        FWLabel.TabIndex = 34
        FWLabel.Text = "FW:"
        '
        'ANGLabel
        '
        ANGLabel.AutoSize = True
        ANGLabel.Location = New System.Drawing.Point(295, 124)
        ANGLabel.Name = "ANGLabel"
        ANGLabel.Size = New System.Drawing.Size(33, 13)
        ANGLabel.TabIndex = 36
        ANGLabel.Text = "ANG:"
        '
        'STDLabel
        '
        STDLabel.AutoSize = True
        STDLabel.Location = New System.Drawing.Point(447, 124)
        STDLabel.Name = "STDLabel"
        STDLabel.Size = New System.Drawing.Size(32, 13)
        STDLabel.TabIndex = 38
        STDLabel.Text = "STD:"
        '
        'SWVLabel
        '
        SWVLabel.AutoSize = True
        SWVLabel.Location = New System.Drawing.Point(146, 48)
        SWVLabel.Name = "SWVLabel"
        SWVLabel.Size = New System.Drawing.Size(35, 13)
        SWVLabel.TabIndex = 12
        SWVLabel.Text = "SWV:"
        '
        'CFLabel
        '
        CFLabel.AutoSize = True
        CFLabel.Location = New System.Drawing.Point(305, 48)
        CFLabel.Name = "CFLabel"
        CFLabel.Size = New System.Drawing.Size(23, 13)
        CFLabel.TabIndex = 14
        CFLabel.Text = "CF:"
        '
        'ACWLabel
        '
        ACWLabel.AutoSize = True
        ACWLabel.Location = New System.Drawing.Point(444, 48)
        ACWLabel.Name = "ACWLabel"
        ACWLabel.Size = New System.Drawing.Size(35, 13)
        ACWLabel.TabIndex = 16
        ACWLabel.Text = "ACW:"
        '
        'WPM_IDLabel
        '
        WPM_IDLabel.AutoSize = True
        WPM_IDLabel.Location = New System.Drawing.Point(2, 74)
        WPM_IDLabel.Name = "WPM_IDLabel"
        WPM_IDLabel.Size = New System.Drawing.Size(37, 13)
        WPM_IDLabel.TabIndex = 17
        WPM_IDLabel.Text = "WPM:"
        '
        'STATIONLabel
        '
        STATIONLabel.AutoSize = True
        STATIONLabel.Location = New System.Drawing.Point(42, 103)
        STATIONLabel.Name = "STATIONLabel"
        STATIONLabel.Size = New System.Drawing.Size(73, 13)
        STATIONLabel.TabIndex = 18
        STATIONLabel.Text = "WPM Station:"
        '
        'WND_IDLabel
        '
        WND_IDLabel.AutoSize = True
        WND_IDLabel.Location = New System.Drawing.Point(294, 74)
        WND_IDLabel.Name = "WND_IDLabel"
        WND_IDLabel.Size = New System.Drawing.Size(37, 13)
        WND_IDLabel.TabIndex = 20
        WND_IDLabel.Text = "WND:"
        '
        'STATIONLabel1
        '
        STATIONLabel1.AutoSize = True
        STATIONLabel1.Location = New System.Drawing.Point(224, 103)
        STATIONLabel1.Name = "STATIONLabel1"
        STATIONLabel1.Size = New System.Drawing.Size(73, 13)
        STATIONLabel1.TabIndex = 22
        STATIONLabel1.Text = "WND Station:"
        '
        'STATELabel
        '
        STATELabel.AutoSize = True
        STATELabel.Location = New System.Drawing.Point(147, 74)
        STATELabel.Name = "STATELabel"
        STATELabel.Size = New System.Drawing.Size(65, 13)
        STATELabel.TabIndex = 24
        STATELabel.Text = "WPM State:"
        '
        'STATELabel1
        '
        STATELabel1.AutoSize = True
        STATELabel1.Location = New System.Drawing.Point(447, 73)
        STATELabel1.Name = "STATELabel1"
        STATELabel1.Size = New System.Drawing.Size(65, 13)
        STATELabel1.TabIndex = 26
        STATELabel1.Text = "WND State:"
        '
        'RUN_IDLabel
        '
        RUN_IDLabel.AutoSize = True
        RUN_IDLabel.Location = New System.Drawing.Point(187, 26)
        RUN_IDLabel.Name = "RUN_IDLabel"
        RUN_IDLabel.Size = New System.Drawing.Size(79, 13)
        RUN_IDLabel.TabIndex = 122
        RUN_IDLabel.Text = "SCENARIO ID:"
        '
        'MUNAMELabel
        '
        MUNAMELabel.AutoSize = True
        MUNAMELabel.Location = New System.Drawing.Point(9, 14)
        MUNAMELabel.Name = "MUNAMELabel"
        MUNAMELabel.Size = New System.Drawing.Size(58, 13)
        MUNAMELabel.TabIndex = 0
        MUNAMELabel.Text = "MUNAME:"
        '
        'MUSYMLabel
        '
        MUSYMLabel.AutoSize = True
        MUSYMLabel.Location = New System.Drawing.Point(346, 14)
        MUSYMLabel.Name = "MUSYMLabel"
        MUSYMLabel.Size = New System.Drawing.Size(50, 13)
        MUSYMLabel.TabIndex = 2
        MUSYMLabel.Text = "MUSYM:"
        '
        'COMPNAMELabel
        '
        COMPNAMELabel.AutoSize = True
        COMPNAMELabel.Location = New System.Drawing.Point(434, 14)
        COMPNAMELabel.Name = "COMPNAMELabel"
        COMPNAMELabel.Size = New System.Drawing.Size(72, 13)
        COMPNAMELabel.TabIndex = 4
        COMPNAMELabel.Text = "COMPNAME:"
        '
        'NLAYERLabel
        '
        NLAYERLabel.AutoSize = True
        NLAYERLabel.Location = New System.Drawing.Point(5, 22)
        NLAYERLabel.Name = "NLAYERLabel"
        NLAYERLabel.Size = New System.Drawing.Size(53, 13)
        NLAYERLabel.TabIndex = 0
        NLAYERLabel.Text = "NLAYER:"
        '
        'HSGLabel
        '
        HSGLabel.AutoSize = True
        HSGLabel.Location = New System.Drawing.Point(163, 22)
        HSGLabel.Name = "HSGLabel"
        HSGLabel.Size = New System.Drawing.Size(33, 13)
        HSGLabel.TabIndex = 2
        HSGLabel.Text = "HSG:"
        '
        'SALBLabel
        '
        SALBLabel.AutoSize = True
        SALBLabel.Location = New System.Drawing.Point(307, 22)
        SALBLabel.Name = "SALBLabel"
        SALBLabel.Size = New System.Drawing.Size(37, 13)
        SALBLabel.TabIndex = 4
        SALBLabel.Text = "SALB:"
        '
        'TSLALabel
        '
        TSLALabel.AutoSize = True
        TSLALabel.Location = New System.Drawing.Point(453, 22)
        TSLALabel.Name = "TSLALabel"
        TSLALabel.Size = New System.Drawing.Size(37, 13)
        TSLALabel.TabIndex = 6
        TSLALabel.Text = "TSLA:"
        '
        'ZQTLabel
        '
        ZQTLabel.AutoSize = True
        ZQTLabel.Location = New System.Drawing.Point(21, 48)
        ZQTLabel.Name = "ZQTLabel"
        ZQTLabel.Size = New System.Drawing.Size(32, 13)
        ZQTLabel.TabIndex = 8
        ZQTLabel.Text = "ZQT:"
        '
        'ZFLabel
        '
        ZFLabel.AutoSize = True
        ZFLabel.Location = New System.Drawing.Point(173, 48)
        ZFLabel.Name = "ZFLabel"
        ZFLabel.Size = New System.Drawing.Size(23, 13)
        ZFLabel.TabIndex = 10
        ZFLabel.Text = "ZF:"
        '
        'FFCLabel
        '
        FFCLabel.AutoSize = True
        FFCLabel.Location = New System.Drawing.Point(315, 48)
        FFCLabel.Name = "FFCLabel"
        FFCLabel.Size = New System.Drawing.Size(29, 13)
        FFCLabel.TabIndex = 12
        FFCLabel.Text = "FFC:"
        '
        'WTMNLabel
        '
        WTMNLabel.AutoSize = True
        WTMNLabel.Location = New System.Drawing.Point(451, cntBindings)
        WTMNLabel.Name = "WTMNLabel"
        WTMNLabel.Size = New System.Drawing.Size(45, 13)
        WTMNLabel.TabIndex = 14
        WTMNLabel.Text = "WTMN:"
        '
        'WTMXLabel
        '
        WTMXLabel.AutoSize = True
        WTMXLabel.Location = New System.Drawing.Point(9, 74)
        WTMXLabel.Name = "WTMXLabel"
        WTMXLabel.Size = New System.Drawing.Size(44, 13)
        WTMXLabel.TabIndex = 16
        WTMXLabel.Text = "WTMX:"
        '
        'WTBLLabel
        '
        WTBLLabel.AutoSize = True
        WTBLLabel.Location = New System.Drawing.Point(160, 77)
        WTBLLabel.Name = "WTBLLabel"
        WTBLLabel.Size = New System.Drawing.Size(41, 13)
        WTBLLabel.TabIndex = 18
        WTBLLabel.Text = "WTBL:"
        '
        'XIDSLabel
        '
        XIDSLabel.AutoSize = True
        XIDSLabel.Location = New System.Drawing.Point(310, 77)
        XIDSLabel.Name = "XIDSLabel"
        XIDSLabel.Size = New System.Drawing.Size(35, 13)
        XIDSLabel.TabIndex = 20
        XIDSLabel.Text = "XIDS:"
        '
        'RFTTLabel
        '
        RFTTLabel.AutoSize = True
        RFTTLabel.Location = New System.Drawing.Point(452, 77)
        RFTTLabel.Name = "RFTTLabel"
        RFTTLabel.Size = New System.Drawing.Size(38, 13)
        RFTTLabel.TabIndex = 22
        RFTTLabel.Text = "RFTT:"
        '
        'LAYERLabel
        '
        LAYERLabel.AutoSize = True
        LAYERLabel.Location = New System.Drawing.Point(8, 22)
        LAYERLabel.Name = "LAYERLabel"
        LAYERLabel.Size = New System.Drawing.Size(45, 13)
        LAYERLabel.TabIndex = 0
        LAYERLabel.Text = "LAYER:"
        '
        'ZLabel
        '
        ZLabel.AutoSize = True
        ZLabel.ForeColor = System.Drawing.Color.ForestGreen
        ZLabel.Location = New System.Drawing.Point(179, 22)
        ZLabel.Name = "ZLabel"
        ZLabel.Size = New System.Drawing.Size(17, 13)
        ZLabel.TabIndex = 2
        ZLabel.Text = "Z:"
        '
        'BDLabel
        '
        BDLabel.AutoSize = True
        BDLabel.Location = New System.Drawing.Point(320, 22)
        BDLabel.Name = "BDLabel"
        BDLabel.Size = New System.Drawing.Size(25, 13)
        BDLabel.TabIndex = 4
        BDLabel.Text = "BD:"
        '
        'ULabel
        '
        ULabel.AutoSize = True
        ULabel.Location = New System.Drawing.Point(472, 22)
        ULabel.Name = "ULabel"
        ULabel.Size = New System.Drawing.Size(18, 13)
        ULabel.TabIndex = 6
        ULabel.Text = "U:"
        '
        'FCLabel
        '
        FCLabel.AutoSize = True
        FCLabel.Location = New System.Drawing.Point(30, 48)
        FCLabel.Name = "FCLabel"
        FCLabel.Size = New System.Drawing.Size(23, 13)
        FCLabel.TabIndex = 8
        FCLabel.Text = "FC:"
        '
        'SANLabel
        '
        SANLabel.AutoSize = True
        SANLabel.Location = New System.Drawing.Point(164, 48)
        SANLabel.Name = "SANLabel"
        SANLabel.Size = New System.Drawing.Size(32, 13)
        SANLabel.TabIndex = 10
        SANLabel.Text = "SAN:"
        '
        'SILLabel
        '
        SILLabel.AutoSize = True
        SILLabel.Location = New System.Drawing.Point(318, 48)
        SILLabel.Name = "SILLabel"
        SILLabel.Size = New System.Drawing.Size(26, 13)
        SILLabel.TabIndex = 12
        SILLabel.Text = "SIL:"
        '
        'WNLabel
        '
        WNLabel.AutoSize = True
        WNLabel.Location = New System.Drawing.Point(461, 48)
        WNLabel.Name = "WNLabel"
        WNLabel.Size = New System.Drawing.Size(29, 13)
        WNLabel.TabIndex = 14
        WNLabel.Text = "WN:"
        '
        'PHLabel
        '
        PHLabel.AutoSize = True
        PHLabel.Location = New System.Drawing.Point(28, 74)
        PHLabel.Name = "PHLabel"
        PHLabel.Size = New System.Drawing.Size(25, 13)
        PHLabel.TabIndex = 16
        PHLabel.Text = "PH:"
        '
        'SMBLabel
        '
        SMBLabel.AutoSize = True
        SMBLabel.Location = New System.Drawing.Point(163, 74)
        SMBLabel.Name = "SMBLabel"
        SMBLabel.Size = New System.Drawing.Size(33, 13)
        SMBLabel.TabIndex = 18
        SMBLabel.Text = "SMB:"
        '
        'CBNLabel
        '
        CBNLabel.AutoSize = True
        CBNLabel.Location = New System.Drawing.Point(312, 74)
        CBNLabel.Name = "CBNLabel"
        CBNLabel.Size = New System.Drawing.Size(32, 13)
        CBNLabel.TabIndex = 20
        CBNLabel.Text = "CBN:"
        '
        'CACLabel
        '
        CACLabel.AutoSize = True
        CACLabel.Location = New System.Drawing.Point(459, 74)
        CACLabel.Name = "CACLabel"
        CACLabel.Size = New System.Drawing.Size(31, 13)
        CACLabel.TabIndex = 22
        CACLabel.Text = "CAC:"
        '
        'CECLabel
        '
        CECLabel.AutoSize = True
        CECLabel.Location = New System.Drawing.Point(22, 100)
        CECLabel.Name = "CECLabel"
        CECLabel.Size = New System.Drawing.Size(31, 13)
        CECLabel.TabIndex = 24
        CECLabel.Text = "CEC:"
        '
        'ROKLabel
        '
        ROKLabel.AutoSize = True
        ROKLabel.Location = New System.Drawing.Point(163, 100)
        ROKLabel.Name = "ROKLabel"
        ROKLabel.Size = New System.Drawing.Size(33, 13)
        ROKLabel.TabIndex = 26
        ROKLabel.Text = "ROK:"
        '
        'WNO3Label
        '
        WNO3Label.AutoSize = True
        WNO3Label.Location = New System.Drawing.Point(306, 100)
        WNO3Label.Name = "WNO3Label"
        WNO3Label.Size = New System.Drawing.Size(43, 13)
        WNO3Label.TabIndex = 28
        WNO3Label.Text = "WNO3:"
        '
        'APLabel
        '
        APLabel.AutoSize = True
        APLabel.Location = New System.Drawing.Point(466, 100)
        APLabel.Name = "APLabel"
        APLabel.Size = New System.Drawing.Size(24, 13)
        APLabel.TabIndex = 30
        APLabel.Text = "AP:"
        '
        'RSDLabel
        '
        RSDLabel.AutoSize = True
        RSDLabel.Location = New System.Drawing.Point(20, 126)
        RSDLabel.Name = "RSDLabel"
        RSDLabel.Size = New System.Drawing.Size(33, 13)
        RSDLabel.TabIndex = 32
        RSDLabel.Text = "RSD:"
        '
        'BDDLabel
        '
        BDDLabel.AutoSize = True
        BDDLabel.Location = New System.Drawing.Point(163, 126)
        BDDLabel.Name = "BDDLabel"
        BDDLabel.Size = New System.Drawing.Size(33, 13)
        BDDLabel.TabIndex = 34
        BDDLabel.Text = "BDD:"
        '
        'PSPLabel
        '
        PSPLabel.AutoSize = True
        PSPLabel.Location = New System.Drawing.Point(313, 126)
        PSPLabel.Name = "PSPLabel"
        PSPLabel.Size = New System.Drawing.Size(31, 13)
        PSPLabel.TabIndex = 36
        PSPLabel.Text = "PSP:"
        '
        'SCLabel
        '
        SCLabel.AutoSize = True
        SCLabel.Location = New System.Drawing.Point(466, 126)
        SCLabel.Name = "SCLabel"
        SCLabel.Size = New System.Drawing.Size(24, 13)
        SCLabel.TabIndex = 38
        SCLabel.Text = "SC:"
        '
        'RTLabel
        '
        RTLabel.AutoSize = True
        RTLabel.Location = New System.Drawing.Point(28, 152)
        RTLabel.Name = "RTLabel"
        RTLabel.Size = New System.Drawing.Size(25, 13)
        RTLabel.TabIndex = 40
        RTLabel.Text = "RT:"
        '
        'WPLabel
        '
        WPLabel.AutoSize = True
        WPLabel.Location = New System.Drawing.Point(168, 152)
        WPLabel.Name = "WPLabel"
        WPLabel.Size = New System.Drawing.Size(28, 13)
        WPLabel.TabIndex = 42
        WPLabel.Text = "WP:"
        '
        'PROJ_IDLabel
        '
        PROJ_IDLabel.AutoSize = True
        PROJ_IDLabel.Location = New System.Drawing.Point(390, 26)
        PROJ_IDLabel.Name = "PROJ_IDLabel"
        PROJ_IDLabel.Size = New System.Drawing.Size(52, 13)
        PROJ_IDLabel.TabIndex = 123
        PROJ_IDLabel.Text = "PROJ ID:"
        PROJ_IDLabel.Visible = False
        '
        'SOIL_IDLabel
        '
        SOIL_IDLabel.AutoSize = True
        SOIL_IDLabel.Location = New System.Drawing.Point(449, 152)
        SOIL_IDLabel.Name = "SOIL_IDLabel"
        SOIL_IDLabel.Size = New System.Drawing.Size(48, 13)
        SOIL_IDLabel.TabIndex = 44
        SOIL_IDLabel.Text = "SOIL ID:"
        SOIL_IDLabel.Visible = False
        '
        'NAMELabel
        '
        NAMELabel.AutoSize = True
        NAMELabel.ForeColor = System.Drawing.Color.ForestGreen
        NAMELabel.Location = New System.Drawing.Point(10, 14)
        NAMELabel.Name = "NAMELabel"
        NAMELabel.Size = New System.Drawing.Size(55, 13)
        NAMELabel.TabIndex = 0
        NAMELabel.Text = "Schedule:"
        '
        'DESCLabel
        '
        DESCLabel.AutoSize = True
        DESCLabel.Location = New System.Drawing.Point(250, 14)
        DESCLabel.Name = "DESCLabel"
        DESCLabel.Size = New System.Drawing.Size(63, 13)
        DESCLabel.TabIndex = 2
        DESCLabel.Text = "Description:"
        '
        'NROLabel
        '
        NROLabel.AutoSize = True
        NROLabel.Location = New System.Drawing.Point(6, 27)
        NROLabel.Name = "NROLabel"
        NROLabel.Size = New System.Drawing.Size(34, 13)
        NROLabel.TabIndex = 5
        NROLabel.Text = "NRO:"
        '
        'NIRRLabel
        '
        NIRRLabel.AutoSize = True
        NIRRLabel.Location = New System.Drawing.Point(3, 53)
        NIRRLabel.Name = "NIRRLabel"
        NIRRLabel.Size = New System.Drawing.Size(37, 13)
        NIRRLabel.TabIndex = 7
        NIRRLabel.Text = "NIRR:"
        '
        'IRRLabel
        '
        IRRLabel.AutoSize = True
        IRRLabel.Location = New System.Drawing.Point(11, 79)
        IRRLabel.Name = "IRRLabel"
        IRRLabel.Size = New System.Drawing.Size(29, 13)
        IRRLabel.TabIndex = 9
        IRRLabel.Text = "IRR:"
        '
        'IRILabel
        '
        IRILabel.AutoSize = True
        IRILabel.Location = New System.Drawing.Point(16, 105)
        IRILabel.Name = "IRILabel"
        IRILabel.Size = New System.Drawing.Size(24, 13)
        IRILabel.TabIndex = 11
        IRILabel.Text = "IRI:"
        '
        'IFALabel
        '
        IFALabel.AutoSize = True
        IFALabel.Location = New System.Drawing.Point(14, 131)
        IFALabel.Name = "IFALabel"
        IFALabel.Size = New System.Drawing.Size(26, 13)
        IFALabel.TabIndex = 13
        IFALabel.Text = "IFA:"
        '
        'LMLabel
        '
        LMLabel.AutoSize = True
        LMLabel.Location = New System.Drawing.Point(15, 157)
        LMLabel.Name = "LMLabel"
        LMLabel.Size = New System.Drawing.Size(25, 13)
        LMLabel.TabIndex = 15
        LMLabel.Text = "LM:"
        '
        'IFDLabel
        '
        IFDLabel.AutoSize = True
        IFDLabel.Location = New System.Drawing.Point(13, 183)
        IFDLabel.Name = "IFDLabel"
        IFDLabel.Size = New System.Drawing.Size(27, 13)
        IFDLabel.TabIndex = 17
        IFDLabel.Text = "IFD:"
        '
        'IDRLabel
        '
        IDRLabel.AutoSize = True
        IDRLabel.Location = New System.Drawing.Point(11, 209)
        IDRLabel.Name = "IDRLabel"
        IDRLabel.Size = New System.Drawing.Size(29, 13)
        IDRLabel.TabIndex = 19
        IDRLabel.Text = "IDR:"
        '
        'IFFRLabel
        '
        IFFRLabel.AutoSize = True
        IFFRLabel.Location = New System.Drawing.Point(7, 236)
        IFFRLabel.Name = "IFFRLabel"
        IFFRLabel.Size = New System.Drawing.Size(33, 13)
        IFFRLabel.TabIndex = 21
        IFFRLabel.Text = "IFFR:"
        '
        'BIRLabel
        '
        BIRLabel.AutoSize = True
        BIRLabel.Location = New System.Drawing.Point(12, 262)
        BIRLabel.Name = "BIRLabel"
        BIRLabel.Size = New System.Drawing.Size(28, 13)
        BIRLabel.TabIndex = 23
        BIRLabel.Text = "BIR:"
        '
        'EFILabel
        '
        EFILabel.AutoSize = True
        EFILabel.Location = New System.Drawing.Point(158, 27)
        EFILabel.Name = "EFILabel"
        EFILabel.Size = New System.Drawing.Size(26, 13)
        EFILabel.TabIndex = 25
        EFILabel.Text = "EFI:"
        '
        'VIMXLabel
        '
        VIMXLabel.AutoSize = True
        VIMXLabel.Location = New System.Drawing.Point(148, 53)
        VIMXLabel.Name = "VIMXLabel"
        VIMXLabel.Size = New System.Drawing.Size(36, 13)
        VIMXLabel.TabIndex = 27
        VIMXLabel.Text = "VIMX:"
        '
        'ARMNLabel
        '
        ARMNLabel.AutoSize = True
        ARMNLabel.Location = New System.Drawing.Point(148, 79)
        ARMNLabel.Name = "ARMNLabel"
        ARMNLabel.Size = New System.Drawing.Size(42, 13)
        ARMNLabel.TabIndex = 29
        ARMNLabel.Text = "ARMN:"
        '
        'ARMXLabel
        '
        ARMXLabel.AutoSize = True
        ARMXLabel.Location = New System.Drawing.Point(149, 105)
        ARMXLabel.Name = "ARMXLabel"
        ARMXLabel.Size = New System.Drawing.Size(41, 13)
        ARMXLabel.TabIndex = 31
        ARMXLabel.Text = "ARMX:"
        '
        'BFTLabel
        '
        BFTLabel.AutoSize = True
        BFTLabel.Location = New System.Drawing.Point(154, 131)
        BFTLabel.Name = "BFTLabel"
        BFTLabel.Size = New System.Drawing.Size(30, 13)
        BFTLabel.TabIndex = 33
        BFTLabel.Text = "BFT:"
        '
        'FNPLabel
        '
        FNPLabel.AutoSize = True
        FNPLabel.Location = New System.Drawing.Point(153, 157)
        FNPLabel.Name = "FNPLabel"
        FNPLabel.Size = New System.Drawing.Size(31, 13)
        FNPLabel.TabIndex = 35
        FNPLabel.Text = "FNP:"
        '
        'FMXLabel
        '
        FMXLabel.AutoSize = True
        FMXLabel.Location = New System.Drawing.Point(152, 183)
        FMXLabel.Name = "FMXLabel"
        FMXLabel.Size = New System.Drawing.Size(32, 13)
        FMXLabel.TabIndex = 37
        FMXLabel.Text = "FMX:"
        '
        'DRTLabel
        '
        DRTLabel.AutoSize = True
        DRTLabel.Location = New System.Drawing.Point(151, 209)
        DRTLabel.Name = "DRTLabel"
        DRTLabel.Size = New System.Drawing.Size(33, 13)
        DRTLabel.TabIndex = 39
        DRTLabel.Text = "DRT:"
        '
        'FDSFLabel
        '
        FDSFLabel.AutoSize = True
        FDSFLabel.Location = New System.Drawing.Point(151, 236)
        FDSFLabel.Name = "FDSFLabel"
        FDSFLabel.Size = New System.Drawing.Size(37, 13)
        FDSFLabel.TabIndex = 41
        FDSFLabel.Text = "FDSF:"
        '
        'MGT_IDLabel
        '
        MGT_IDLabel.AutoSize = True
        MGT_IDLabel.Location = New System.Drawing.Point(183, 266)
        MGT_IDLabel.Name = "MGT_IDLabel"
        MGT_IDLabel.Size = New System.Drawing.Size(48, 13)
        MGT_IDLabel.TabIndex = 42
        MGT_IDLabel.Text = "MGT ID:"
        MGT_IDLabel.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(409, 102)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(136, 13)
        Label1.TabIndex = 29
        Label1.Text = "Observed Weather Station:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(230, 246)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(31, 13)
        Label3.TabIndex = 126
        Label3.Text = "CO2:"
        '
        'tbRun
        '
        Me.tbRun.Controls.Add(Me.tpRunInfo)
        Me.tbRun.Controls.Add(Me.tpSiteInfo)
        Me.tbRun.Controls.Add(Me.tpSoilComp)
        Me.tbRun.Controls.Add(Me.tpMgt)
        Me.tbRun.Location = New System.Drawing.Point(2, 2)
        Me.tbRun.Name = "tbRun"
        Me.tbRun.SelectedIndex = 0
        Me.tbRun.Size = New System.Drawing.Size(625, 378)
        Me.tbRun.TabIndex = 0
        '
        'tpRunInfo
        '
        Me.tpRunInfo.AutoScroll = True
        Me.tpRunInfo.Controls.Add(Me.txtGZLM)
        Me.tpRunInfo.Controls.Add(Label5)
        Me.tpRunInfo.Controls.Add(Label3)
        Me.tpRunInfo.Controls.Add(Me.txtCO2)
        Me.tpRunInfo.Controls.Add(Me.txtPRNT_ID)
        Me.tpRunInfo.Controls.Add(PROJ_IDLabel)
        Me.tpRunInfo.Controls.Add(Me.txtPROJ_ID)
        Me.tpRunInfo.Controls.Add(RUN_IDLabel)
        Me.tpRunInfo.Controls.Add(Me.txtRUN_ID)
        Me.tpRunInfo.Controls.Add(ETLabel)
        Me.tpRunInfo.Controls.Add(Me.txtET)
        Me.tpRunInfo.Controls.Add(IGSDLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIGSD)
        Me.tpRunInfo.Controls.Add(IGNLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIGN)
        Me.tpRunInfo.Controls.Add(NGNLabel)
        Me.tpRunInfo.Controls.Add(Me.txtNGN)
        Me.tpRunInfo.Controls.Add(IPDLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIPD)
        Me.tpRunInfo.Controls.Add(NIPDLabel)
        Me.tpRunInfo.Controls.Add(Me.txtNIPD)
        Me.tpRunInfo.Controls.Add(IDMLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIDM)
        Me.tpRunInfo.Controls.Add(IBMLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIBM)
        Me.tpRunInfo.Controls.Add(IYRLabel)
        Me.tpRunInfo.Controls.Add(Me.txtIYR)
        Me.tpRunInfo.Controls.Add(NBYRLabel)
        Me.tpRunInfo.Controls.Add(Me.txtNBYR)
        Me.tpRunInfo.Controls.Add(TITLE3Label)
        Me.tpRunInfo.Controls.Add(Me.txtTITLE3)
        Me.tpRunInfo.Controls.Add(TITLE2Label)
        Me.tpRunInfo.Controls.Add(Me.txtTITLE2)
        Me.tpRunInfo.Controls.Add(Me.cmdAdd)
        Me.tpRunInfo.Controls.Add(Me.cmdDelete)
        Me.tpRunInfo.Controls.Add(RUN_NAMELabel)
        Me.tpRunInfo.Controls.Add(Me.lstRUN_NAME)
        Me.tpRunInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpRunInfo.Name = "tpRunInfo"
        Me.tpRunInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRunInfo.Size = New System.Drawing.Size(617, 352)
        Me.tpRunInfo.TabIndex = 0
        Me.tpRunInfo.Text = "Scenario Information"
        Me.tpRunInfo.UseVisualStyleBackColor = True
        '
        'txtCO2
        '
        Me.txtCO2.Location = New System.Drawing.Point(267, 243)
        Me.txtCO2.Name = "txtCO2"
        Me.txtCO2.Size = New System.Drawing.Size(100, 20)
        Me.txtCO2.TabIndex = 127
        '
        'txtPRNT_ID
        '
        Me.txtPRNT_ID.Location = New System.Drawing.Point(414, 294)
        Me.txtPRNT_ID.Name = "txtPRNT_ID"
        Me.txtPRNT_ID.Size = New System.Drawing.Size(100, 20)
        Me.txtPRNT_ID.TabIndex = 125
        Me.txtPRNT_ID.Visible = False
        '
        'txtPROJ_ID
        '
        Me.txtPROJ_ID.Location = New System.Drawing.Point(448, 23)
        Me.txtPROJ_ID.Name = "txtPROJ_ID"
        Me.txtPROJ_ID.Size = New System.Drawing.Size(100, 20)
        Me.txtPROJ_ID.TabIndex = 124
        Me.txtPROJ_ID.Visible = False
        '
        'txtRUN_ID
        '
        Me.txtRUN_ID.Location = New System.Drawing.Point(267, 23)
        Me.txtRUN_ID.Name = "txtRUN_ID"
        Me.txtRUN_ID.ReadOnly = True
        Me.txtRUN_ID.Size = New System.Drawing.Size(103, 20)
        Me.txtRUN_ID.TabIndex = 123
        '
        'txtET
        '
        Me.txtET.Location = New System.Drawing.Point(414, 215)
        Me.txtET.Name = "txtET"
        Me.txtET.Size = New System.Drawing.Size(100, 20)
        Me.txtET.TabIndex = 122
        '
        'txtIGSD
        '
        Me.txtIGSD.Location = New System.Drawing.Point(414, 191)
        Me.txtIGSD.Name = "txtIGSD"
        Me.txtIGSD.Size = New System.Drawing.Size(100, 20)
        Me.txtIGSD.TabIndex = 121
        '
        'txtIGN
        '
        Me.txtIGN.Location = New System.Drawing.Point(414, 165)
        Me.txtIGN.Name = "txtIGN"
        Me.txtIGN.Size = New System.Drawing.Size(100, 20)
        Me.txtIGN.TabIndex = 120
        '
        'txtNGN
        '
        Me.txtNGN.Location = New System.Drawing.Point(414, 139)
        Me.txtNGN.Name = "txtNGN"
        Me.txtNGN.Size = New System.Drawing.Size(100, 20)
        Me.txtNGN.TabIndex = 119
        '
        'txtIPD
        '
        Me.txtIPD.Location = New System.Drawing.Point(414, 113)
        Me.txtIPD.Name = "txtIPD"
        Me.txtIPD.Size = New System.Drawing.Size(100, 20)
        Me.txtIPD.TabIndex = 118
        '
        'txtNIPD
        '
        Me.txtNIPD.Location = New System.Drawing.Point(267, 217)
        Me.txtNIPD.Name = "txtNIPD"
        Me.txtNIPD.Size = New System.Drawing.Size(100, 20)
        Me.txtNIPD.TabIndex = 117
        '
        'txtIDM
        '
        Me.txtIDM.Location = New System.Drawing.Point(267, 191)
        Me.txtIDM.Name = "txtIDM"
        Me.txtIDM.Size = New System.Drawing.Size(100, 20)
        Me.txtIDM.TabIndex = 116
        '
        'txtIBM
        '
        Me.txtIBM.Location = New System.Drawing.Point(267, 165)
        Me.txtIBM.Name = "txtIBM"
        Me.txtIBM.Size = New System.Drawing.Size(100, 20)
        Me.txtIBM.TabIndex = 115
        '
        'txtIYR
        '
        Me.txtIYR.Location = New System.Drawing.Point(267, 139)
        Me.txtIYR.Name = "txtIYR"
        Me.txtIYR.Size = New System.Drawing.Size(100, 20)
        Me.txtIYR.TabIndex = 114
        '
        'txtNBYR
        '
        Me.txtNBYR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNBYR.Location = New System.Drawing.Point(267, 113)
        Me.txtNBYR.Name = "txtNBYR"
        Me.txtNBYR.Size = New System.Drawing.Size(100, 20)
        Me.txtNBYR.TabIndex = 113
        '
        'txtTITLE3
        '
        Me.txtTITLE3.Location = New System.Drawing.Point(267, 82)
        Me.txtTITLE3.Name = "txtTITLE3"
        Me.txtTITLE3.Size = New System.Drawing.Size(329, 20)
        Me.txtTITLE3.TabIndex = 112
        '
        'txtTITLE2
        '
        Me.txtTITLE2.Location = New System.Drawing.Point(267, 52)
        Me.txtTITLE2.Name = "txtTITLE2"
        Me.txtTITLE2.Size = New System.Drawing.Size(329, 20)
        Me.txtTITLE2.TabIndex = 111
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(15, 294)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(83, 43)
        Me.cmdAdd.TabIndex = 109
        Me.cmdAdd.Text = "Add New Scenario"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Create a new run by copying the current selected run.")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(104, 294)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(76, 43)
        Me.cmdDelete.TabIndex = 108
        Me.cmdDelete.Text = "Delete Scenario"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete the selected run.")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'lstRUN_NAME
        '
        Me.lstRUN_NAME.FormattingEnabled = True
        Me.lstRUN_NAME.Location = New System.Drawing.Point(15, 23)
        Me.lstRUN_NAME.Name = "lstRUN_NAME"
        Me.lstRUN_NAME.Size = New System.Drawing.Size(165, 264)
        Me.lstRUN_NAME.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.lstRUN_NAME, "List of the current runs availabe for this project.")
        '
        'tpSiteInfo
        '
        Me.tpSiteInfo.AutoScroll = True
        Me.tpSiteInfo.Controls.Add(Me.grpWeather)
        Me.tpSiteInfo.Controls.Add(Me.grpFieldChar)
        Me.tpSiteInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpSiteInfo.Name = "tpSiteInfo"
        Me.tpSiteInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSiteInfo.Size = New System.Drawing.Size(617, 352)
        Me.tpSiteInfo.TabIndex = 1
        Me.tpSiteInfo.Text = "Site Information"
        Me.tpSiteInfo.UseVisualStyleBackColor = True
        '
        'grpWeather
        '
        Me.grpWeather.Controls.Add(Me.cmdSelWND)
        Me.grpWeather.Controls.Add(Me.cmdSelWPM)
        Me.grpWeather.Controls.Add(Label1)
        Me.grpWeather.Controls.Add(Me.txtWTH)
        Me.grpWeather.Controls.Add(STATELabel1)
        Me.grpWeather.Controls.Add(Me.txtSTATE_WND)
        Me.grpWeather.Controls.Add(STATELabel)
        Me.grpWeather.Controls.Add(Me.txtSTATE)
        Me.grpWeather.Controls.Add(STATIONLabel1)
        Me.grpWeather.Controls.Add(Me.txtSTATION_WND)
        Me.grpWeather.Controls.Add(WND_IDLabel)
        Me.grpWeather.Controls.Add(Me.txtWND_ID)
        Me.grpWeather.Controls.Add(STATIONLabel)
        Me.grpWeather.Controls.Add(Me.txtSTATION)
        Me.grpWeather.Controls.Add(WPM_IDLabel)
        Me.grpWeather.Controls.Add(Me.txtWPM_ID)
        Me.grpWeather.Controls.Add(ACWLabel)
        Me.grpWeather.Controls.Add(Me.txtACW)
        Me.grpWeather.Controls.Add(CFLabel)
        Me.grpWeather.Controls.Add(Me.txtCF)
        Me.grpWeather.Controls.Add(SWVLabel)
        Me.grpWeather.Controls.Add(Me.txtSWV)
        Me.grpWeather.Controls.Add(EXPKLabel)
        Me.grpWeather.Controls.Add(Me.txtEXPK)
        Me.grpWeather.Controls.Add(BTALabel)
        Me.grpWeather.Controls.Add(Me.txtBTA)
        Me.grpWeather.Controls.Add(TP24Label)
        Me.grpWeather.Controls.Add(Me.txtTP24)
        Me.grpWeather.Controls.Add(TP6Label)
        Me.grpWeather.Controls.Add(Me.txtTP6)
        Me.grpWeather.Controls.Add(TP5Label)
        Me.grpWeather.Controls.Add(Me.txtTP5)
        Me.grpWeather.Location = New System.Drawing.Point(11, 176)
        Me.grpWeather.Name = "grpWeather"
        Me.grpWeather.Size = New System.Drawing.Size(597, 158)
        Me.grpWeather.TabIndex = 31
        Me.grpWeather.TabStop = False
        Me.grpWeather.Text = "Weather Inputs"
        '
        'cmdSelWND
        '
        Me.cmdSelWND.Enabled = False
        Me.cmdSelWND.Location = New System.Drawing.Point(319, 98)
        Me.cmdSelWND.Name = "cmdSelWND"
        Me.cmdSelWND.Size = New System.Drawing.Size(70, 23)
        Me.cmdSelWND.TabIndex = 132
        Me.cmdSelWND.Text = "Select New"
        Me.ToolTip1.SetToolTip(Me.cmdSelWND, "Choose a different wind station for this run.")
        Me.cmdSelWND.UseVisualStyleBackColor = True
        '
        'cmdSelWPM
        '
        Me.cmdSelWPM.Enabled = False
        Me.cmdSelWPM.Location = New System.Drawing.Point(137, 97)
        Me.cmdSelWPM.Name = "cmdSelWPM"
        Me.cmdSelWPM.Size = New System.Drawing.Size(70, 23)
        Me.cmdSelWPM.TabIndex = 131
        Me.cmdSelWPM.Text = "Select New"
        Me.ToolTip1.SetToolTip(Me.cmdSelWPM, "Choose a different weather station for this run.")
        Me.cmdSelWPM.UseVisualStyleBackColor = True
        '
        'txtWTH
        '
        Me.txtWTH.Location = New System.Drawing.Point(412, 124)
        Me.txtWTH.Name = "txtWTH"
        Me.txtWTH.ReadOnly = True
        Me.txtWTH.Size = New System.Drawing.Size(173, 20)
        Me.txtWTH.TabIndex = 28
        '
        'txtSTATE_WND
        '
        Me.txtSTATE_WND.Location = New System.Drawing.Point(529, 71)
        Me.txtSTATE_WND.Name = "txtSTATE_WND"
        Me.txtSTATE_WND.ReadOnly = True
        Me.txtSTATE_WND.Size = New System.Drawing.Size(56, 20)
        Me.txtSTATE_WND.TabIndex = 27
        '
        'txtSTATE
        '
        Me.txtSTATE.Location = New System.Drawing.Point(227, 70)
        Me.txtSTATE.Name = "txtSTATE"
        Me.txtSTATE.ReadOnly = True
        Me.txtSTATE.Size = New System.Drawing.Size(60, 20)
        Me.txtSTATE.TabIndex = 25
        '
        'txtSTATION_WND
        '
        Me.txtSTATION_WND.Location = New System.Drawing.Point(227, 124)
        Me.txtSTATION_WND.Name = "txtSTATION_WND"
        Me.txtSTATION_WND.ReadOnly = True
        Me.txtSTATION_WND.Size = New System.Drawing.Size(162, 20)
        Me.txtSTATION_WND.TabIndex = 23
        '
        'txtWND_ID
        '
        Me.txtWND_ID.Location = New System.Drawing.Point(334, 71)
        Me.txtWND_ID.Name = "txtWND_ID"
        Me.txtWND_ID.ReadOnly = True
        Me.txtWND_ID.Size = New System.Drawing.Size(100, 20)
        Me.txtWND_ID.TabIndex = 21
        '
        'txtSTATION
        '
        Me.txtSTATION.Location = New System.Drawing.Point(45, 125)
        Me.txtSTATION.Name = "txtSTATION"
        Me.txtSTATION.ReadOnly = True
        Me.txtSTATION.Size = New System.Drawing.Size(162, 20)
        Me.txtSTATION.TabIndex = 19
        '
        'txtWPM_ID
        '
        Me.txtWPM_ID.Location = New System.Drawing.Point(45, 71)
        Me.txtWPM_ID.Name = "txtWPM_ID"
        Me.txtWPM_ID.ReadOnly = True
        Me.txtWPM_ID.Size = New System.Drawing.Size(100, 20)
        Me.txtWPM_ID.TabIndex = 18
        '
        'txtACW
        '
        Me.txtACW.Location = New System.Drawing.Point(485, 45)
        Me.txtACW.Name = "txtACW"
        Me.txtACW.Size = New System.Drawing.Size(100, 20)
        Me.txtACW.TabIndex = 17
        '
        'txtCF
        '
        Me.txtCF.Location = New System.Drawing.Point(334, 45)
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Size = New System.Drawing.Size(100, 20)
        Me.txtCF.TabIndex = 15
        '
        'txtSWV
        '
        Me.txtSWV.Location = New System.Drawing.Point(187, 45)
        Me.txtSWV.Name = "txtSWV"
        Me.txtSWV.Size = New System.Drawing.Size(100, 20)
        Me.txtSWV.TabIndex = 13
        '
        'txtEXPK
        '
        Me.txtEXPK.Location = New System.Drawing.Point(45, 45)
        Me.txtEXPK.Name = "txtEXPK"
        Me.txtEXPK.Size = New System.Drawing.Size(100, 20)
        Me.txtEXPK.TabIndex = 9
        '
        'txtBTA
        '
        Me.txtBTA.Location = New System.Drawing.Point(485, 19)
        Me.txtBTA.Name = "txtBTA"
        Me.txtBTA.Size = New System.Drawing.Size(100, 20)
        Me.txtBTA.TabIndex = 7
        '
        'txtTP24
        '
        Me.txtTP24.Location = New System.Drawing.Point(334, 19)
        Me.txtTP24.Name = "txtTP24"
        Me.txtTP24.Size = New System.Drawing.Size(100, 20)
        Me.txtTP24.TabIndex = 5
        '
        'txtTP6
        '
        Me.txtTP6.Location = New System.Drawing.Point(187, 19)
        Me.txtTP6.Name = "txtTP6"
        Me.txtTP6.Size = New System.Drawing.Size(100, 20)
        Me.txtTP6.TabIndex = 3
        '
        'txtTP5
        '
        Me.txtTP5.Location = New System.Drawing.Point(45, 19)
        Me.txtTP5.Name = "txtTP5"
        Me.txtTP5.Size = New System.Drawing.Size(100, 20)
        Me.txtTP5.TabIndex = 1
        '
        'grpFieldChar
        '
        Me.grpFieldChar.Controls.Add(STDLabel)
        Me.grpFieldChar.Controls.Add(Me.txtSTD)
        Me.grpFieldChar.Controls.Add(ANGLabel)
        Me.grpFieldChar.Controls.Add(Me.txtANG)
        Me.grpFieldChar.Controls.Add(FWLabel)
        Me.grpFieldChar.Controls.Add(Me.txtFW)
        Me.grpFieldChar.Controls.Add(FLLabel)
        Me.grpFieldChar.Controls.Add(Me.txtFL)
        Me.grpFieldChar.Controls.Add(EQLabel)
        Me.grpFieldChar.Controls.Add(Me.txtEQ)
        Me.grpFieldChar.Controls.Add(Me.txtSNO)
        Me.grpFieldChar.Controls.Add(PECLabel)
        Me.grpFieldChar.Controls.Add(Me.txtDA)
        Me.grpFieldChar.Controls.Add(Me.txtPEC)
        Me.grpFieldChar.Controls.Add(DALabel)
        Me.grpFieldChar.Controls.Add(SLabel)
        Me.grpFieldChar.Controls.Add(Me.txtCN2)
        Me.grpFieldChar.Controls.Add(Me.txtS)
        Me.grpFieldChar.Controls.Add(CN2Label)
        Me.grpFieldChar.Controls.Add(SLLabel)
        Me.grpFieldChar.Controls.Add(Me.txtCHL)
        Me.grpFieldChar.Controls.Add(Me.txtSL)
        Me.grpFieldChar.Controls.Add(CHLLabel)
        Me.grpFieldChar.Controls.Add(RTNLabel)
        Me.grpFieldChar.Controls.Add(Me.txtCHS)
        Me.grpFieldChar.Controls.Add(Me.txtRTN)
        Me.grpFieldChar.Controls.Add(CHSLabel)
        Me.grpFieldChar.Controls.Add(RCNLabel)
        Me.grpFieldChar.Controls.Add(Me.txtCHN)
        Me.grpFieldChar.Controls.Add(Me.txtRCN)
        Me.grpFieldChar.Controls.Add(CHNLabel)
        Me.grpFieldChar.Controls.Add(SNOLabel)
        Me.grpFieldChar.Controls.Add(Me.txtSN)
        Me.grpFieldChar.Controls.Add(SNLabel)
        Me.grpFieldChar.Controls.Add(ELEVLabel)
        Me.grpFieldChar.Controls.Add(Me.txtAPM)
        Me.grpFieldChar.Controls.Add(Me.txtELEV)
        Me.grpFieldChar.Controls.Add(APMLabel)
        Me.grpFieldChar.Controls.Add(YLTLabel)
        Me.grpFieldChar.Controls.Add(Me.txtYLT)
        Me.grpFieldChar.Location = New System.Drawing.Point(11, 8)
        Me.grpFieldChar.Name = "grpFieldChar"
        Me.grpFieldChar.Size = New System.Drawing.Size(597, 161)
        Me.grpFieldChar.TabIndex = 30
        Me.grpFieldChar.TabStop = False
        Me.grpFieldChar.Text = "Field Characteristics"
        '
        'txtSTD
        '
        Me.txtSTD.Location = New System.Drawing.Point(485, 121)
        Me.txtSTD.Name = "txtSTD"
        Me.txtSTD.Size = New System.Drawing.Size(100, 20)
        Me.txtSTD.TabIndex = 39
        '
        'txtANG
        '
        Me.txtANG.Location = New System.Drawing.Point(334, 121)
        Me.txtANG.Name = "txtANG"
        Me.txtANG.Size = New System.Drawing.Size(100, 20)
        Me.txtANG.TabIndex = 37
        '
        'txtFW
        '
        Me.txtFW.Location = New System.Drawing.Point(187, 121)
        Me.txtFW.Name = "txtFW"
        Me.txtFW.Size = New System.Drawing.Size(100, 20)
        Me.txtFW.TabIndex = 35
        '
        'txtFL
        '
        Me.txtFL.Location = New System.Drawing.Point(45, 121)
        Me.txtFL.Name = "txtFL"
        Me.txtFL.Size = New System.Drawing.Size(100, 20)
        Me.txtFL.TabIndex = 33
        '
        'txtEQ
        '
        Me.txtEQ.Location = New System.Drawing.Point(485, 95)
        Me.txtEQ.Name = "txtEQ"
        Me.txtEQ.Size = New System.Drawing.Size(100, 20)
        Me.txtEQ.TabIndex = 31
        '
        'txtSNO
        '
        Me.txtSNO.Location = New System.Drawing.Point(187, 69)
        Me.txtSNO.Name = "txtSNO"
        Me.txtSNO.Size = New System.Drawing.Size(100, 20)
        Me.txtSNO.TabIndex = 19
        '
        'txtDA
        '
        Me.txtDA.Location = New System.Drawing.Point(45, 17)
        Me.txtDA.Name = "txtDA"
        Me.txtDA.Size = New System.Drawing.Size(100, 20)
        Me.txtDA.TabIndex = 1
        '
        'txtPEC
        '
        Me.txtPEC.Location = New System.Drawing.Point(334, 95)
        Me.txtPEC.Name = "txtPEC"
        Me.txtPEC.Size = New System.Drawing.Size(100, 20)
        Me.txtPEC.TabIndex = 29
        '
        'txtCN2
        '
        Me.txtCN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCN2.Location = New System.Drawing.Point(187, 17)
        Me.txtCN2.Name = "txtCN2"
        Me.txtCN2.Size = New System.Drawing.Size(100, 20)
        Me.txtCN2.TabIndex = 3
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS.Location = New System.Drawing.Point(187, 95)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(100, 20)
        Me.txtS.TabIndex = 27
        '
        'txtCHL
        '
        Me.txtCHL.Location = New System.Drawing.Point(334, 17)
        Me.txtCHL.Name = "txtCHL"
        Me.txtCHL.Size = New System.Drawing.Size(100, 20)
        Me.txtCHL.TabIndex = 5
        '
        'txtSL
        '
        Me.txtSL.BackColor = System.Drawing.SystemColors.Window
        Me.txtSL.Location = New System.Drawing.Point(45, 95)
        Me.txtSL.Name = "txtSL"
        Me.txtSL.Size = New System.Drawing.Size(100, 20)
        Me.txtSL.TabIndex = 25
        '
        'txtCHS
        '
        Me.txtCHS.Location = New System.Drawing.Point(485, 17)
        Me.txtCHS.Name = "txtCHS"
        Me.txtCHS.Size = New System.Drawing.Size(100, 20)
        Me.txtCHS.TabIndex = 7
        '
        'txtRTN
        '
        Me.txtRTN.Location = New System.Drawing.Point(485, 69)
        Me.txtRTN.Name = "txtRTN"
        Me.txtRTN.Size = New System.Drawing.Size(100, 20)
        Me.txtRTN.TabIndex = 23
        '
        'txtCHN
        '
        Me.txtCHN.Location = New System.Drawing.Point(45, 43)
        Me.txtCHN.Name = "txtCHN"
        Me.txtCHN.Size = New System.Drawing.Size(100, 20)
        Me.txtCHN.TabIndex = 9
        '
        'txtRCN
        '
        Me.txtRCN.Location = New System.Drawing.Point(334, 69)
        Me.txtRCN.Name = "txtRCN"
        Me.txtRCN.Size = New System.Drawing.Size(100, 20)
        Me.txtRCN.TabIndex = 21
        '
        'txtSN
        '
        Me.txtSN.Location = New System.Drawing.Point(187, 43)
        Me.txtSN.Name = "txtSN"
        Me.txtSN.Size = New System.Drawing.Size(100, 20)
        Me.txtSN.TabIndex = 11
        '
        'txtAPM
        '
        Me.txtAPM.Location = New System.Drawing.Point(334, 43)
        Me.txtAPM.Name = "txtAPM"
        Me.txtAPM.Size = New System.Drawing.Size(100, 20)
        Me.txtAPM.TabIndex = 13
        '
        'txtELEV
        '
        Me.txtELEV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtELEV.Location = New System.Drawing.Point(45, 69)
        Me.txtELEV.Name = "txtELEV"
        Me.txtELEV.Size = New System.Drawing.Size(100, 20)
        Me.txtELEV.TabIndex = 17
        '
        'txtYLT
        '
        Me.txtYLT.Location = New System.Drawing.Point(485, 43)
        Me.txtYLT.Name = "txtYLT"
        Me.txtYLT.Size = New System.Drawing.Size(100, 20)
        Me.txtYLT.TabIndex = 15
        '
        'tpSoilComp
        '
        Me.tpSoilComp.AutoScroll = True
        Me.tpSoilComp.Controls.Add(Me.cmdSelSoil)
        Me.tpSoilComp.Controls.Add(Me.GroupBox2)
        Me.tpSoilComp.Controls.Add(COMPNAMELabel)
        Me.tpSoilComp.Controls.Add(Me.GroupBox1)
        Me.tpSoilComp.Controls.Add(Me.txtCOMPNAME)
        Me.tpSoilComp.Controls.Add(Me.txtMUNAME)
        Me.tpSoilComp.Controls.Add(MUSYMLabel)
        Me.tpSoilComp.Controls.Add(MUNAMELabel)
        Me.tpSoilComp.Controls.Add(Me.txtMUSYM)
        Me.tpSoilComp.Location = New System.Drawing.Point(4, 22)
        Me.tpSoilComp.Name = "tpSoilComp"
        Me.tpSoilComp.Size = New System.Drawing.Size(617, 352)
        Me.tpSoilComp.TabIndex = 3
        Me.tpSoilComp.Text = "Soil Component"
        Me.tpSoilComp.UseVisualStyleBackColor = True
        '
        'cmdSelSoil
        '
        Me.cmdSelSoil.Enabled = False
        Me.cmdSelSoil.Location = New System.Drawing.Point(273, 9)
        Me.cmdSelSoil.Name = "cmdSelSoil"
        Me.cmdSelSoil.Size = New System.Drawing.Size(70, 23)
        Me.cmdSelSoil.TabIndex = 130
        Me.cmdSelSoil.Text = "Select New"
        Me.ToolTip1.SetToolTip(Me.cmdSelSoil, "Select a different soil to use for the selected run. Soils from the current count" & _
                "y soil survey are available.")
        Me.cmdSelSoil.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(SOIL_IDLabel)
        Me.GroupBox2.Controls.Add(Me.txtSOIL_ID)
        Me.GroupBox2.Controls.Add(WPLabel)
        Me.GroupBox2.Controls.Add(Me.txtWP)
        Me.GroupBox2.Controls.Add(RTLabel)
        Me.GroupBox2.Controls.Add(Me.txtRT)
        Me.GroupBox2.Controls.Add(SCLabel)
        Me.GroupBox2.Controls.Add(Me.txtSC)
        Me.GroupBox2.Controls.Add(PSPLabel)
        Me.GroupBox2.Controls.Add(Me.txtPSP)
        Me.GroupBox2.Controls.Add(BDDLabel)
        Me.GroupBox2.Controls.Add(Me.txtBDD)
        Me.GroupBox2.Controls.Add(RSDLabel)
        Me.GroupBox2.Controls.Add(Me.txtRSD)
        Me.GroupBox2.Controls.Add(APLabel)
        Me.GroupBox2.Controls.Add(Me.txtAP)
        Me.GroupBox2.Controls.Add(WNO3Label)
        Me.GroupBox2.Controls.Add(Me.txtWNO3)
        Me.GroupBox2.Controls.Add(ROKLabel)
        Me.GroupBox2.Controls.Add(Me.txtROK)
        Me.GroupBox2.Controls.Add(CECLabel)
        Me.GroupBox2.Controls.Add(Me.txtCEC)
        Me.GroupBox2.Controls.Add(CACLabel)
        Me.GroupBox2.Controls.Add(Me.txtCAC)
        Me.GroupBox2.Controls.Add(CBNLabel)
        Me.GroupBox2.Controls.Add(Me.txtCBN)
        Me.GroupBox2.Controls.Add(SMBLabel)
        Me.GroupBox2.Controls.Add(Me.txtSMB)
        Me.GroupBox2.Controls.Add(PHLabel)
        Me.GroupBox2.Controls.Add(Me.txtPH)
        Me.GroupBox2.Controls.Add(WNLabel)
        Me.GroupBox2.Controls.Add(Me.txtWN)
        Me.GroupBox2.Controls.Add(SILLabel)
        Me.GroupBox2.Controls.Add(Me.txtSIL)
        Me.GroupBox2.Controls.Add(SANLabel)
        Me.GroupBox2.Controls.Add(Me.txtSAN)
        Me.GroupBox2.Controls.Add(FCLabel)
        Me.GroupBox2.Controls.Add(Me.txtFC)
        Me.GroupBox2.Controls.Add(Me.cboLAYER)
        Me.GroupBox2.Controls.Add(ULabel)
        Me.GroupBox2.Controls.Add(Me.txtU)
        Me.GroupBox2.Controls.Add(BDLabel)
        Me.GroupBox2.Controls.Add(Me.txtBD)
        Me.GroupBox2.Controls.Add(ZLabel)
        Me.GroupBox2.Controls.Add(Me.txtZ)
        Me.GroupBox2.Controls.Add(LAYERLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 156)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(603, 189)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Layer Attributes"
        '
        'txtSOIL_ID
        '
        Me.txtSOIL_ID.Location = New System.Drawing.Point(497, 149)
        Me.txtSOIL_ID.Name = "txtSOIL_ID"
        Me.txtSOIL_ID.Size = New System.Drawing.Size(0, 20)
        Me.txtSOIL_ID.TabIndex = 45
        '
        'txtWP
        '
        Me.txtWP.Location = New System.Drawing.Point(202, 149)
        Me.txtWP.Name = "txtWP"
        Me.txtWP.Size = New System.Drawing.Size(100, 20)
        Me.txtWP.TabIndex = 43
        '
        'txtRT
        '
        Me.txtRT.Location = New System.Drawing.Point(59, 149)
        Me.txtRT.Name = "txtRT"
        Me.txtRT.Size = New System.Drawing.Size(100, 20)
        Me.txtRT.TabIndex = 41
        '
        'txtSC
        '
        Me.txtSC.Location = New System.Drawing.Point(496, 123)
        Me.txtSC.Name = "txtSC"
        Me.txtSC.Size = New System.Drawing.Size(100, 20)
        Me.txtSC.TabIndex = 39
        '
        'txtPSP
        '
        Me.txtPSP.Location = New System.Drawing.Point(350, 123)
        Me.txtPSP.Name = "txtPSP"
        Me.txtPSP.Size = New System.Drawing.Size(100, 20)
        Me.txtPSP.TabIndex = 37
        '
        'txtBDD
        '
        Me.txtBDD.Location = New System.Drawing.Point(202, 123)
        Me.txtBDD.Name = "txtBDD"
        Me.txtBDD.Size = New System.Drawing.Size(100, 20)
        Me.txtBDD.TabIndex = 35
        '
        'txtRSD
        '
        Me.txtRSD.Location = New System.Drawing.Point(59, 123)
        Me.txtRSD.Name = "txtRSD"
        Me.txtRSD.Size = New System.Drawing.Size(100, 20)
        Me.txtRSD.TabIndex = 33
        '
        'txtAP
        '
        Me.txtAP.Location = New System.Drawing.Point(496, 97)
        Me.txtAP.Name = "txtAP"
        Me.txtAP.Size = New System.Drawing.Size(100, 20)
        Me.txtAP.TabIndex = 31
        '
        'txtWNO3
        '
        Me.txtWNO3.Location = New System.Drawing.Point(351, 97)
        Me.txtWNO3.Name = "txtWNO3"
        Me.txtWNO3.Size = New System.Drawing.Size(100, 20)
        Me.txtWNO3.TabIndex = 29
        '
        'txtROK
        '
        Me.txtROK.Location = New System.Drawing.Point(202, 97)
        Me.txtROK.Name = "txtROK"
        Me.txtROK.Size = New System.Drawing.Size(100, 20)
        Me.txtROK.TabIndex = 27
        '
        'txtCEC
        '
        Me.txtCEC.Location = New System.Drawing.Point(59, 97)
        Me.txtCEC.Name = "txtCEC"
        Me.txtCEC.Size = New System.Drawing.Size(100, 20)
        Me.txtCEC.TabIndex = 25
        '
        'txtCAC
        '
        Me.txtCAC.Location = New System.Drawing.Point(496, 71)
        Me.txtCAC.Name = "txtCAC"
        Me.txtCAC.Size = New System.Drawing.Size(100, 20)
        Me.txtCAC.TabIndex = 23
        '
        'txtCBN
        '
        Me.txtCBN.Location = New System.Drawing.Point(350, 71)
        Me.txtCBN.Name = "txtCBN"
        Me.txtCBN.Size = New System.Drawing.Size(100, 20)
        Me.txtCBN.TabIndex = 21
        '
        'txtSMB
        '
        Me.txtSMB.Location = New System.Drawing.Point(202, 71)
        Me.txtSMB.Name = "txtSMB"
        Me.txtSMB.Size = New System.Drawing.Size(100, 20)
        Me.txtSMB.TabIndex = 19
        '
        'txtPH
        '
        Me.txtPH.Location = New System.Drawing.Point(59, 71)
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(100, 20)
        Me.txtPH.TabIndex = 17
        '
        'txtWN
        '
        Me.txtWN.Location = New System.Drawing.Point(496, 45)
        Me.txtWN.Name = "txtWN"
        Me.txtWN.Size = New System.Drawing.Size(100, 20)
        Me.txtWN.TabIndex = 15
        '
        'txtSIL
        '
        Me.txtSIL.Location = New System.Drawing.Point(350, 45)
        Me.txtSIL.Name = "txtSIL"
        Me.txtSIL.Size = New System.Drawing.Size(100, 20)
        Me.txtSIL.TabIndex = 13
        '
        'txtSAN
        '
        Me.txtSAN.Location = New System.Drawing.Point(202, 45)
        Me.txtSAN.Name = "txtSAN"
        Me.txtSAN.Size = New System.Drawing.Size(100, 20)
        Me.txtSAN.TabIndex = 11
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(59, 45)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(100, 20)
        Me.txtFC.TabIndex = 9
        '
        'cboLAYER
        '
        Me.cboLAYER.FormattingEnabled = True
        Me.cboLAYER.Location = New System.Drawing.Point(59, 18)
        Me.cboLAYER.Name = "cboLAYER"
        Me.cboLAYER.Size = New System.Drawing.Size(100, 21)
        Me.cboLAYER.TabIndex = 8
        '
        'txtU
        '
        Me.txtU.Location = New System.Drawing.Point(496, 19)
        Me.txtU.Name = "txtU"
        Me.txtU.Size = New System.Drawing.Size(100, 20)
        Me.txtU.TabIndex = 7
        '
        'txtBD
        '
        Me.txtBD.Location = New System.Drawing.Point(351, 19)
        Me.txtBD.Name = "txtBD"
        Me.txtBD.Size = New System.Drawing.Size(100, 20)
        Me.txtBD.TabIndex = 5
        '
        'txtZ
        '
        Me.txtZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZ.Location = New System.Drawing.Point(202, 19)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(100, 20)
        Me.txtZ.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(RFTTLabel)
        Me.GroupBox1.Controls.Add(Me.txtRFTT)
        Me.GroupBox1.Controls.Add(XIDSLabel)
        Me.GroupBox1.Controls.Add(Me.txtXIDS)
        Me.GroupBox1.Controls.Add(WTBLLabel)
        Me.GroupBox1.Controls.Add(Me.txtWTBL)
        Me.GroupBox1.Controls.Add(WTMXLabel)
        Me.GroupBox1.Controls.Add(Me.txtWTMX)
        Me.GroupBox1.Controls.Add(WTMNLabel)
        Me.GroupBox1.Controls.Add(Me.txtWTMN)
        Me.GroupBox1.Controls.Add(FFCLabel)
        Me.GroupBox1.Controls.Add(Me.txtFFC)
        Me.GroupBox1.Controls.Add(ZFLabel)
        Me.GroupBox1.Controls.Add(Me.txtZF)
        Me.GroupBox1.Controls.Add(ZQTLabel)
        Me.GroupBox1.Controls.Add(Me.txtZQT)
        Me.GroupBox1.Controls.Add(TSLALabel)
        Me.GroupBox1.Controls.Add(Me.txtTSLA)
        Me.GroupBox1.Controls.Add(SALBLabel)
        Me.GroupBox1.Controls.Add(Me.txtSALB)
        Me.GroupBox1.Controls.Add(HSGLabel)
        Me.GroupBox1.Controls.Add(Me.txtHSG)
        Me.GroupBox1.Controls.Add(NLAYERLabel)
        Me.GroupBox1.Controls.Add(Me.txtNLAYER)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(603, 107)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Component Attributes"
        '
        'txtRFTT
        '
        Me.txtRFTT.Location = New System.Drawing.Point(496, 74)
        Me.txtRFTT.Name = "txtRFTT"
        Me.txtRFTT.Size = New System.Drawing.Size(100, 20)
        Me.txtRFTT.TabIndex = 23
        '
        'txtXIDS
        '
        Me.txtXIDS.Location = New System.Drawing.Point(351, 74)
        Me.txtXIDS.Name = "txtXIDS"
        Me.txtXIDS.Size = New System.Drawing.Size(100, 20)
        Me.txtXIDS.TabIndex = 21
        '
        'txtWTBL
        '
        Me.txtWTBL.Location = New System.Drawing.Point(202, 74)
        Me.txtWTBL.Name = "txtWTBL"
        Me.txtWTBL.Size = New System.Drawing.Size(100, 20)
        Me.txtWTBL.TabIndex = 19
        '
        'txtWTMX
        '
        Me.txtWTMX.Location = New System.Drawing.Point(59, 71)
        Me.txtWTMX.Name = "txtWTMX"
        Me.txtWTMX.Size = New System.Drawing.Size(100, 20)
        Me.txtWTMX.TabIndex = 17
        '
        'txtWTMN
        '
        Me.txtWTMN.Location = New System.Drawing.Point(496, 48)
        Me.txtWTMN.Name = "txtWTMN"
        Me.txtWTMN.Size = New System.Drawing.Size(100, 20)
        Me.txtWTMN.TabIndex = 15
        '
        'txtFFC
        '
        Me.txtFFC.Location = New System.Drawing.Point(350, 45)
        Me.txtFFC.Name = "txtFFC"
        Me.txtFFC.Size = New System.Drawing.Size(100, 20)
        Me.txtFFC.TabIndex = 13
        '
        'txtZF
        '
        Me.txtZF.Location = New System.Drawing.Point(202, 45)
        Me.txtZF.Name = "txtZF"
        Me.txtZF.Size = New System.Drawing.Size(100, 20)
        Me.txtZF.TabIndex = 11
        '
        'txtZQT
        '
        Me.txtZQT.Location = New System.Drawing.Point(59, 45)
        Me.txtZQT.Name = "txtZQT"
        Me.txtZQT.Size = New System.Drawing.Size(100, 20)
        Me.txtZQT.TabIndex = 9
        '
        'txtTSLA
        '
        Me.txtTSLA.Location = New System.Drawing.Point(496, 19)
        Me.txtTSLA.Name = "txtTSLA"
        Me.txtTSLA.Size = New System.Drawing.Size(100, 20)
        Me.txtTSLA.TabIndex = 7
        '
        'txtSALB
        '
        Me.txtSALB.Location = New System.Drawing.Point(350, 19)
        Me.txtSALB.Name = "txtSALB"
        Me.txtSALB.Size = New System.Drawing.Size(100, 20)
        Me.txtSALB.TabIndex = 5
        '
        'txtHSG
        '
        Me.txtHSG.Location = New System.Drawing.Point(202, 19)
        Me.txtHSG.Name = "txtHSG"
        Me.txtHSG.ReadOnly = True
        Me.txtHSG.Size = New System.Drawing.Size(100, 20)
        Me.txtHSG.TabIndex = 3
        '
        'txtNLAYER
        '
        Me.txtNLAYER.Location = New System.Drawing.Point(59, 19)
        Me.txtNLAYER.Name = "txtNLAYER"
        Me.txtNLAYER.ReadOnly = True
        Me.txtNLAYER.Size = New System.Drawing.Size(100, 20)
        Me.txtNLAYER.TabIndex = 1
        '
        'txtCOMPNAME
        '
        Me.txtCOMPNAME.Location = New System.Drawing.Point(506, 11)
        Me.txtCOMPNAME.Name = "txtCOMPNAME"
        Me.txtCOMPNAME.ReadOnly = True
        Me.txtCOMPNAME.Size = New System.Drawing.Size(106, 20)
        Me.txtCOMPNAME.TabIndex = 5
        '
        'txtMUNAME
        '
        Me.txtMUNAME.Location = New System.Drawing.Point(68, 11)
        Me.txtMUNAME.Name = "txtMUNAME"
        Me.txtMUNAME.ReadOnly = True
        Me.txtMUNAME.Size = New System.Drawing.Size(200, 20)
        Me.txtMUNAME.TabIndex = 1
        '
        'txtMUSYM
        '
        Me.txtMUSYM.Location = New System.Drawing.Point(398, 11)
        Me.txtMUSYM.Name = "txtMUSYM"
        Me.txtMUSYM.ReadOnly = True
        Me.txtMUSYM.Size = New System.Drawing.Size(34, 20)
        Me.txtMUSYM.TabIndex = 3
        '
        'tpMgt
        '
        Me.tpMgt.AutoScroll = True
        Me.tpMgt.Controls.Add(Me.cmdMgtOp)
        Me.tpMgt.Controls.Add(Me.GroupBox4)
        Me.tpMgt.Controls.Add(Me.GroupBox3)
        Me.tpMgt.Controls.Add(DESCLabel)
        Me.tpMgt.Controls.Add(Me.txtDESC)
        Me.tpMgt.Controls.Add(NAMELabel)
        Me.tpMgt.Controls.Add(Me.txtNAME)
        Me.tpMgt.Location = New System.Drawing.Point(4, 22)
        Me.tpMgt.Name = "tpMgt"
        Me.tpMgt.Size = New System.Drawing.Size(617, 352)
        Me.tpMgt.TabIndex = 5
        Me.tpMgt.Text = "Management"
        Me.tpMgt.UseVisualStyleBackColor = True
        '
        'cmdMgtOp
        '
        Me.cmdMgtOp.Location = New System.Drawing.Point(174, 9)
        Me.cmdMgtOp.Name = "cmdMgtOp"
        Me.cmdMgtOp.Size = New System.Drawing.Size(70, 23)
        Me.cmdMgtOp.TabIndex = 129
        Me.cmdMgtOp.Text = "Select New"
        Me.ToolTip1.SetToolTip(Me.cmdMgtOp, "Choose a different management schedule for the current run. Operation schedules f" & _
                "rom the current ALMANAC project database are available.")
        Me.cmdMgtOp.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(MGT_IDLabel)
        Me.GroupBox4.Controls.Add(Me.txtMGT_ID)
        Me.GroupBox4.Controls.Add(FDSFLabel)
        Me.GroupBox4.Controls.Add(Me.txtNRO)
        Me.GroupBox4.Controls.Add(Me.txtBIR)
        Me.GroupBox4.Controls.Add(Me.txtFDSF)
        Me.GroupBox4.Controls.Add(BIRLabel)
        Me.GroupBox4.Controls.Add(NROLabel)
        Me.GroupBox4.Controls.Add(IFFRLabel)
        Me.GroupBox4.Controls.Add(DRTLabel)
        Me.GroupBox4.Controls.Add(Me.txtEFI)
        Me.GroupBox4.Controls.Add(Me.txtNIRR)
        Me.GroupBox4.Controls.Add(Me.txtIFFR)
        Me.GroupBox4.Controls.Add(Me.txtDRT)
        Me.GroupBox4.Controls.Add(EFILabel)
        Me.GroupBox4.Controls.Add(NIRRLabel)
        Me.GroupBox4.Controls.Add(IDRLabel)
        Me.GroupBox4.Controls.Add(FMXLabel)
        Me.GroupBox4.Controls.Add(Me.txtVIMX)
        Me.GroupBox4.Controls.Add(Me.txtIRR)
        Me.GroupBox4.Controls.Add(Me.txtIDR)
        Me.GroupBox4.Controls.Add(Me.txtFMX)
        Me.GroupBox4.Controls.Add(VIMXLabel)
        Me.GroupBox4.Controls.Add(IRRLabel)
        Me.GroupBox4.Controls.Add(IFDLabel)
        Me.GroupBox4.Controls.Add(FNPLabel)
        Me.GroupBox4.Controls.Add(Me.txtARMN)
        Me.GroupBox4.Controls.Add(Me.txtIRI)
        Me.GroupBox4.Controls.Add(Me.txtIFD)
        Me.GroupBox4.Controls.Add(Me.txtFNP)
        Me.GroupBox4.Controls.Add(ARMNLabel)
        Me.GroupBox4.Controls.Add(IRILabel)
        Me.GroupBox4.Controls.Add(LMLabel)
        Me.GroupBox4.Controls.Add(BFTLabel)
        Me.GroupBox4.Controls.Add(Me.txtARMX)
        Me.GroupBox4.Controls.Add(Me.txtIFA)
        Me.GroupBox4.Controls.Add(Me.txtLM)
        Me.GroupBox4.Controls.Add(Me.txtBFT)
        Me.GroupBox4.Controls.Add(ARMXLabel)
        Me.GroupBox4.Controls.Add(IFALabel)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(301, 307)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Management Settings"
        '
        'txtMGT_ID
        '
        Me.txtMGT_ID.Location = New System.Drawing.Point(237, 263)
        Me.txtMGT_ID.Name = "txtMGT_ID"
        Me.txtMGT_ID.Size = New System.Drawing.Size(0, 20)
        Me.txtMGT_ID.TabIndex = 43
        '
        'txtNRO
        '
        Me.txtNRO.Location = New System.Drawing.Point(46, 24)
        Me.txtNRO.Name = "txtNRO"
        Me.txtNRO.ReadOnly = True
        Me.txtNRO.Size = New System.Drawing.Size(100, 20)
        Me.txtNRO.TabIndex = 6
        '
        'txtBIR
        '
        Me.txtBIR.Location = New System.Drawing.Point(46, 259)
        Me.txtBIR.Name = "txtBIR"
        Me.txtBIR.ReadOnly = True
        Me.txtBIR.Size = New System.Drawing.Size(100, 20)
        Me.txtBIR.TabIndex = 24
        '
        'txtFDSF
        '
        Me.txtFDSF.Location = New System.Drawing.Point(190, 233)
        Me.txtFDSF.Name = "txtFDSF"
        Me.txtFDSF.ReadOnly = True
        Me.txtFDSF.Size = New System.Drawing.Size(100, 20)
        Me.txtFDSF.TabIndex = 42
        '
        'txtEFI
        '
        Me.txtEFI.Location = New System.Drawing.Point(190, 24)
        Me.txtEFI.Name = "txtEFI"
        Me.txtEFI.ReadOnly = True
        Me.txtEFI.Size = New System.Drawing.Size(100, 20)
        Me.txtEFI.TabIndex = 26
        '
        'txtNIRR
        '
        Me.txtNIRR.Location = New System.Drawing.Point(46, 50)
        Me.txtNIRR.Name = "txtNIRR"
        Me.txtNIRR.ReadOnly = True
        Me.txtNIRR.Size = New System.Drawing.Size(100, 20)
        Me.txtNIRR.TabIndex = 8
        '
        'txtIFFR
        '
        Me.txtIFFR.Location = New System.Drawing.Point(46, 233)
        Me.txtIFFR.Name = "txtIFFR"
        Me.txtIFFR.ReadOnly = True
        Me.txtIFFR.Size = New System.Drawing.Size(100, 20)
        Me.txtIFFR.TabIndex = 22
        '
        'txtDRT
        '
        Me.txtDRT.Location = New System.Drawing.Point(190, 206)
        Me.txtDRT.Name = "txtDRT"
        Me.txtDRT.ReadOnly = True
        Me.txtDRT.Size = New System.Drawing.Size(100, 20)
        Me.txtDRT.TabIndex = 40
        '
        'txtVIMX
        '
        Me.txtVIMX.Location = New System.Drawing.Point(190, 50)
        Me.txtVIMX.Name = "txtVIMX"
        Me.txtVIMX.ReadOnly = True
        Me.txtVIMX.Size = New System.Drawing.Size(100, 20)
        Me.txtVIMX.TabIndex = 28
        '
        'txtIRR
        '
        Me.txtIRR.Location = New System.Drawing.Point(46, 76)
        Me.txtIRR.Name = "txtIRR"
        Me.txtIRR.ReadOnly = True
        Me.txtIRR.Size = New System.Drawing.Size(100, 20)
        Me.txtIRR.TabIndex = 10
        '
        'txtIDR
        '
        Me.txtIDR.Location = New System.Drawing.Point(46, 206)
        Me.txtIDR.Name = "txtIDR"
        Me.txtIDR.ReadOnly = True
        Me.txtIDR.Size = New System.Drawing.Size(100, 20)
        Me.txtIDR.TabIndex = 20
        '
        'txtFMX
        '
        Me.txtFMX.Location = New System.Drawing.Point(190, 180)
        Me.txtFMX.Name = "txtFMX"
        Me.txtFMX.ReadOnly = True
        Me.txtFMX.Size = New System.Drawing.Size(100, 20)
        Me.txtFMX.TabIndex = 38
        '
        'txtARMN
        '
        Me.txtARMN.Location = New System.Drawing.Point(190, 76)
        Me.txtARMN.Name = "txtARMN"
        Me.txtARMN.ReadOnly = True
        Me.txtARMN.Size = New System.Drawing.Size(100, 20)
        Me.txtARMN.TabIndex = 30
        '
        'txtIRI
        '
        Me.txtIRI.Location = New System.Drawing.Point(46, 102)
        Me.txtIRI.Name = "txtIRI"
        Me.txtIRI.ReadOnly = True
        Me.txtIRI.Size = New System.Drawing.Size(100, 20)
        Me.txtIRI.TabIndex = 12
        '
        'txtIFD
        '
        Me.txtIFD.Location = New System.Drawing.Point(46, 180)
        Me.txtIFD.Name = "txtIFD"
        Me.txtIFD.ReadOnly = True
        Me.txtIFD.Size = New System.Drawing.Size(100, 20)
        Me.txtIFD.TabIndex = 18
        '
        'txtFNP
        '
        Me.txtFNP.Location = New System.Drawing.Point(190, 154)
        Me.txtFNP.Name = "txtFNP"
        Me.txtFNP.ReadOnly = True
        Me.txtFNP.Size = New System.Drawing.Size(100, 20)
        Me.txtFNP.TabIndex = 36
        '
        'txtARMX
        '
        Me.txtARMX.Location = New System.Drawing.Point(190, 102)
        Me.txtARMX.Name = "txtARMX"
        Me.txtARMX.ReadOnly = True
        Me.txtARMX.Size = New System.Drawing.Size(100, 20)
        Me.txtARMX.TabIndex = 32
        '
        'txtIFA
        '
        Me.txtIFA.Location = New System.Drawing.Point(46, 128)
        Me.txtIFA.Name = "txtIFA"
        Me.txtIFA.ReadOnly = True
        Me.txtIFA.Size = New System.Drawing.Size(100, 20)
        Me.txtIFA.TabIndex = 14
        '
        'txtLM
        '
        Me.txtLM.Location = New System.Drawing.Point(46, 154)
        Me.txtLM.Name = "txtLM"
        Me.txtLM.ReadOnly = True
        Me.txtLM.Size = New System.Drawing.Size(100, 20)
        Me.txtLM.TabIndex = 16
        '
        'txtBFT
        '
        Me.txtBFT.Location = New System.Drawing.Point(190, 128)
        Me.txtBFT.Name = "txtBFT"
        Me.txtBFT.ReadOnly = True
        Me.txtBFT.Size = New System.Drawing.Size(100, 20)
        Me.txtBFT.TabIndex = 34
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dgMGT_OPS)
        Me.GroupBox3.Location = New System.Drawing.Point(319, 37)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(295, 305)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Operations Schedule"
        '
        'dgMGT_OPS
        '
        Me.dgMGT_OPS.Location = New System.Drawing.Point(6, 19)
        Me.dgMGT_OPS.Name = "dgMGT_OPS"
        Me.dgMGT_OPS.ReadOnly = True
        Me.dgMGT_OPS.Size = New System.Drawing.Size(282, 276)
        Me.dgMGT_OPS.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.dgMGT_OPS, "Operations for the current schedule.")
        '
        'txtDESC
        '
        Me.txtDESC.Location = New System.Drawing.Point(319, 11)
        Me.txtDESC.Name = "txtDESC"
        Me.txtDESC.ReadOnly = True
        Me.txtDESC.Size = New System.Drawing.Size(292, 20)
        Me.txtDESC.TabIndex = 3
        '
        'txtNAME
        '
        Me.txtNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNAME.Location = New System.Drawing.Point(65, 10)
        Me.txtNAME.Name = "txtNAME"
        Me.txtNAME.ReadOnly = True
        Me.txtNAME.Size = New System.Drawing.Size(100, 20)
        Me.txtNAME.TabIndex = 1
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(637, 312)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 155
        Me.cmdSave.Text = "Save Edits"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save pending edits for selected run.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(637, 236)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 154
        Me.cmdEdit.Text = "Edit Scenario"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Begin editing the parameters of the selected run.")
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(637, 274)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 153
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.ToolTip1.SetToolTip(Me.cmdCancelEdit, "Cancel pending edits.")
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(637, 349)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 152
        Me.cmdCancel.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Exit the edit form")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 388)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 157
        Me.Label2.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(4, 403)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(714, 107)
        Me.txtDef.TabIndex = 156
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label4.Location = New System.Drawing.Point(629, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 61)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "Inputs highlighted in green require special user consideration."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(377, 246)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(40, 13)
        Label5.TabIndex = 128
        Label5.Text = "GZLM:"
        '
        'txtGZLM
        '
        Me.txtGZLM.Location = New System.Drawing.Point(414, 243)
        Me.txtGZLM.Name = "txtGZLM"
        Me.txtGZLM.Size = New System.Drawing.Size(100, 20)
        Me.txtGZLM.TabIndex = 129
        '
        'frmRunEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 522)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.tbRun)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRunEdit"
        Me.Text = "Edit ALMANAC Run Scenario Data"
        Me.tbRun.ResumeLayout(False)
        Me.tpRunInfo.ResumeLayout(False)
        Me.tpRunInfo.PerformLayout()
        Me.tpSiteInfo.ResumeLayout(False)
        Me.grpWeather.ResumeLayout(False)
        Me.grpWeather.PerformLayout()
        Me.grpFieldChar.ResumeLayout(False)
        Me.grpFieldChar.PerformLayout()
        Me.tpSoilComp.ResumeLayout(False)
        Me.tpSoilComp.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpMgt.ResumeLayout(False)
        Me.tpMgt.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgMGT_OPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
