Namespace Almanac
Partial Class frmMGTEdit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FDSFLabel As System.Windows.Forms.Label
        Dim BIRLabel As System.Windows.Forms.Label
        Dim NROLabel As System.Windows.Forms.Label
        Dim IFFRLabel As System.Windows.Forms.Label
        Dim lblDRT As System.Windows.Forms.Label
        Dim EFILabel As System.Windows.Forms.Label
        Dim IDRLabel As System.Windows.Forms.Label
        Dim lblFMX As System.Windows.Forms.Label
        Dim VIMXLabel As System.Windows.Forms.Label
        Dim FNPLabel As System.Windows.Forms.Label
        Dim ARMNLabel As System.Windows.Forms.Label
        Dim BFTLabel As System.Windows.Forms.Label
        Dim ARMXLabel As System.Windows.Forms.Label
        Dim RCTWLabel As System.Windows.Forms.Label
        Dim SLPLabel As System.Windows.Forms.Label
        Dim XCTLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DESCLabel As System.Windows.Forms.Label
        Dim lblNIRR As System.Windows.Forms.Label
        Dim IFALabel As System.Windows.Forms.Label
        Dim LMLabel As System.Windows.Forms.Label
        Dim IRILabel As System.Windows.Forms.Label
        Dim IRRLabel As System.Windows.Forms.Label
        Dim lblIFD As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMGTEdit))
        Me.grpOps = New System.Windows.Forms.GroupBox
        Me.cmdCancelEdits = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.lstNAME = New System.Windows.Forms.ListBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtNIRR = New System.Windows.Forms.TextBox
        Me.txtIRR = New System.Windows.Forms.TextBox
        Me.txtLM = New System.Windows.Forms.TextBox
        Me.txtIFA = New System.Windows.Forms.TextBox
        Me.txtIFD = New System.Windows.Forms.TextBox
        Me.txtIRI = New System.Windows.Forms.TextBox
        Me.txtDESC = New System.Windows.Forms.TextBox
        Me.txtNRO = New System.Windows.Forms.TextBox
        Me.txtBIR = New System.Windows.Forms.TextBox
        Me.txtFDSF = New System.Windows.Forms.TextBox
        Me.txtEFI = New System.Windows.Forms.TextBox
        Me.txtIFFR = New System.Windows.Forms.TextBox
        Me.txtDRT = New System.Windows.Forms.TextBox
        Me.txtVIMX = New System.Windows.Forms.TextBox
        Me.txtIDR = New System.Windows.Forms.TextBox
        Me.txtFMX = New System.Windows.Forms.TextBox
        Me.txtARMN = New System.Windows.Forms.TextBox
        Me.txtFNP = New System.Windows.Forms.TextBox
        Me.txtARMX = New System.Windows.Forms.TextBox
        Me.txtBFT = New System.Windows.Forms.TextBox
        Me.grpMgtOps = New System.Windows.Forms.GroupBox
        Me.txtJX3 = New System.Windows.Forms.TextBox
        Me.txtJX2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtJX1 = New System.Windows.Forms.TextBox
        Me.dgMGT_OPS = New System.Windows.Forms.DataGridView
        Me.cmdAddYear = New System.Windows.Forms.Button
        Me.cmdDelYear = New System.Windows.Forms.Button
        Me.cmdAddOp = New System.Windows.Forms.Button
        Me.cmdEditOp = New System.Windows.Forms.Button
        Me.cmdDelOp = New System.Windows.Forms.Button
        Me.txtFN = New System.Windows.Forms.TextBox
        Me.txtFP = New System.Windows.Forms.TextBox
        Me.txtFPO = New System.Windows.Forms.TextBox
        Me.txtFNO = New System.Windows.Forms.TextBox
        Me.txtWFO = New System.Windows.Forms.TextBox
        Me.txtFDP = New System.Windows.Forms.TextBox
        Me.txtDAY = New System.Windows.Forms.TextBox
        Me.txtMON = New System.Windows.Forms.TextBox
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpOpParams = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblCRP = New System.Windows.Forms.Label
        Me.lblCOD = New System.Windows.Forms.Label
        Me.cmdCancelOp = New System.Windows.Forms.Button
        Me.cmdOKOp = New System.Windows.Forms.Button
        Me.lblP6 = New System.Windows.Forms.Label
        Me.lblP5 = New System.Windows.Forms.Label
        Me.lblP4 = New System.Windows.Forms.Label
        Me.lblP3 = New System.Windows.Forms.Label
        Me.lblP2 = New System.Windows.Forms.Label
        Me.lblP1 = New System.Windows.Forms.Label
        Me.cmdCRP = New System.Windows.Forms.Button
        Me.cmdCOD = New System.Windows.Forms.Button
        Me.txtCOD = New System.Windows.Forms.TextBox
        Me.txtCRP = New System.Windows.Forms.TextBox
        Me.txtCND = New System.Windows.Forms.TextBox
        Me.txtPHU = New System.Windows.Forms.TextBox
        Me.txtMAT = New System.Windows.Forms.TextBox
        Me.txtPLANTPO = New System.Windows.Forms.TextBox
        Me.txtVIRR = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        FDSFLabel = New System.Windows.Forms.Label
        BIRLabel = New System.Windows.Forms.Label
        NROLabel = New System.Windows.Forms.Label
        IFFRLabel = New System.Windows.Forms.Label
        lblDRT = New System.Windows.Forms.Label
        EFILabel = New System.Windows.Forms.Label
        IDRLabel = New System.Windows.Forms.Label
        lblFMX = New System.Windows.Forms.Label
        VIMXLabel = New System.Windows.Forms.Label
        FNPLabel = New System.Windows.Forms.Label
        ARMNLabel = New System.Windows.Forms.Label
        BFTLabel = New System.Windows.Forms.Label
        ARMXLabel = New System.Windows.Forms.Label
        RCTWLabel = New System.Windows.Forms.Label
        SLPLabel = New System.Windows.Forms.Label
        XCTLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        DESCLabel = New System.Windows.Forms.Label
        lblNIRR = New System.Windows.Forms.Label
        IFALabel = New System.Windows.Forms.Label
        LMLabel = New System.Windows.Forms.Label
        IRILabel = New System.Windows.Forms.Label
        IRRLabel = New System.Windows.Forms.Label
        lblIFD = New System.Windows.Forms.Label
        Me.grpOps.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grpMgtOps.SuspendLayout()
        CType(Me.dgMGT_OPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOpParams.SuspendLayout()
        Me.SuspendLayout()
        '
        'FDSFLabel
        '
        FDSFLabel.AutoSize = True
        FDSFLabel.Location = New System.Drawing.Point(290, 155)
        FDSFLabel.Name = "FDSFLabel"
        FDSFLabel.Size = New System.Drawing.Size(37, 13)
        FDSFLabel.TabIndex = 41
        FDSFLabel.Text = "FDSF:"
        '
        'BIRLabel
        '
        BIRLabel.AutoSize = True
        BIRLabel.Location = New System.Drawing.Point(155, 103)
        BIRLabel.Name = "BIRLabel"
        BIRLabel.Size = New System.Drawing.Size(28, 13)
        BIRLabel.TabIndex = 23
        BIRLabel.Text = "BIR:"
        '
        'NROLabel
        '
        NROLabel.AutoSize = True
        NROLabel.Location = New System.Drawing.Point(6, 50)
        NROLabel.Name = "NROLabel"
        NROLabel.Size = New System.Drawing.Size(34, 13)
        NROLabel.TabIndex = 5
        NROLabel.Text = "NRO:"
        '
        'IFFRLabel
        '
        IFFRLabel.AutoSize = True
        IFFRLabel.Location = New System.Drawing.Point(150, 77)
        IFFRLabel.Name = "IFFRLabel"
        IFFRLabel.Size = New System.Drawing.Size(33, 13)
        IFFRLabel.TabIndex = 21
        IFFRLabel.Text = "IFFR:"
        '
        'lblDRT
        '
        lblDRT.AutoSize = True
        lblDRT.Location = New System.Drawing.Point(290, 128)
        lblDRT.Name = "DRTLabel"
        lblDRT.Size = New System.Drawing.Size(33, 13)
        lblDRT.TabIndex = 39
        lblDRT.Text = "DRT:"
        '
        'EFILabel
        '
        EFILabel.AutoSize = True
        EFILabel.Location = New System.Drawing.Point(157, 127)
        EFILabel.Name = "EFILabel"
        EFILabel.Size = New System.Drawing.Size(26, 13)
        EFILabel.TabIndex = 25
        EFILabel.Text = "EFI:"
        '
        'IDRLabel
        '
        IDRLabel.AutoSize = True
        IDRLabel.Location = New System.Drawing.Point(154, 50)
        IDRLabel.Name = "IDRLabel"
        IDRLabel.Size = New System.Drawing.Size(29, 13)
        IDRLabel.TabIndex = 19
        IDRLabel.Text = "IDR:"
        '
        'lblFMX
        '
        lblFMX.AutoSize = True
        lblFMX.Location = New System.Drawing.Point(291, 102)
        lblFMX.Name = "FMXLabel"
        lblFMX.Size = New System.Drawing.Size(32, 13)
        lblFMX.TabIndex = 37
        lblFMX.Text = "FMX:"
        '
        'VIMXLabel
        '
        VIMXLabel.AutoSize = True
        VIMXLabel.Location = New System.Drawing.Point(147, 153)
        VIMXLabel.Name = "VIMXLabel"
        VIMXLabel.Size = New System.Drawing.Size(36, 13)
        VIMXLabel.TabIndex = 27
        VIMXLabel.Text = "VIMX:"
        '
        'FNPLabel
        '
        FNPLabel.AutoSize = True
        FNPLabel.Location = New System.Drawing.Point(292, 76)
        FNPLabel.Name = "FNPLabel"
        FNPLabel.Size = New System.Drawing.Size(31, 13)
        FNPLabel.TabIndex = 35
        FNPLabel.Text = "FNP:"
        '
        'ARMNLabel
        '
        ARMNLabel.AutoSize = True
        ARMNLabel.Location = New System.Drawing.Point(147, 179)
        ARMNLabel.Name = "ARMNLabel"
        ARMNLabel.Size = New System.Drawing.Size(42, 13)
        ARMNLabel.TabIndex = 29
        ARMNLabel.Text = "ARMN:"
        '
        'BFTLabel
        '
        BFTLabel.AutoSize = True
        BFTLabel.Location = New System.Drawing.Point(293, 50)
        BFTLabel.Name = "BFTLabel"
        BFTLabel.Size = New System.Drawing.Size(30, 13)
        BFTLabel.TabIndex = 33
        BFTLabel.Text = "BFT:"
        '
        'ARMXLabel
        '
        ARMXLabel.AutoSize = True
        ARMXLabel.Location = New System.Drawing.Point(148, 205)
        ARMXLabel.Name = "ARMXLabel"
        ARMXLabel.Size = New System.Drawing.Size(41, 13)
        ARMXLabel.TabIndex = 31
        ARMXLabel.Text = "ARMX:"
        '
        'RCTWLabel
        '
        RCTWLabel.AutoSize = True
        RCTWLabel.Location = New System.Drawing.Point(202, -177)
        RCTWLabel.Name = "RCTWLabel"
        RCTWLabel.Size = New System.Drawing.Size(29, 13)
        RCTWLabel.TabIndex = 174
        RCTWLabel.Text = "Day:"
        '
        'SLPLabel
        '
        SLPLabel.AutoSize = True
        SLPLabel.Location = New System.Drawing.Point(109, -176)
        SLPLabel.Name = "SLPLabel"
        SLPLabel.Size = New System.Drawing.Size(40, 13)
        SLPLabel.TabIndex = 173
        SLPLabel.Text = "Month:"
        '
        'XCTLabel
        '
        XCTLabel.AutoSize = True
        XCTLabel.Location = New System.Drawing.Point(24, -177)
        XCTLabel.Name = "XCTLabel"
        XCTLabel.Size = New System.Drawing.Size(32, 13)
        XCTLabel.TabIndex = 171
        XCTLabel.Text = "Year:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(15, 25)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(32, 13)
        Label2.TabIndex = 177
        Label2.Text = "Year:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.ForestGreen
        Label3.Location = New System.Drawing.Point(16, 76)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(29, 13)
        Label3.TabIndex = 180
        Label3.Text = "Day:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.Color.ForestGreen
        Label4.Location = New System.Drawing.Point(6, 52)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(40, 13)
        Label4.TabIndex = 179
        Label4.Text = "Month:"
        '
        'DESCLabel
        '
        DESCLabel.AutoSize = True
        DESCLabel.Location = New System.Drawing.Point(6, 22)
        DESCLabel.Name = "DESCLabel"
        DESCLabel.Size = New System.Drawing.Size(39, 13)
        DESCLabel.TabIndex = 43
        DESCLabel.Text = "DESC:"
        '
        'lblNIRR
        '
        lblNIRR.AutoSize = True
        lblNIRR.Location = New System.Drawing.Point(1, 77)
        lblNIRR.Name = "lblNIRR"
        lblNIRR.Size = New System.Drawing.Size(37, 13)
        lblNIRR.TabIndex = 45
        lblNIRR.Text = "NIRR:"
        '
        'IFALabel
        '
        IFALabel.AutoSize = True
        IFALabel.Location = New System.Drawing.Point(12, 155)
        IFALabel.Name = "IFALabel"
        IFALabel.Size = New System.Drawing.Size(26, 13)
        IFALabel.TabIndex = 51
        IFALabel.Text = "IFA:"
        '
        'LMLabel
        '
        LMLabel.AutoSize = True
        LMLabel.Location = New System.Drawing.Point(13, 181)
        LMLabel.Name = "LMLabel"
        LMLabel.Size = New System.Drawing.Size(25, 13)
        LMLabel.TabIndex = 53
        LMLabel.Text = "LM:"
        '
        'IRILabel
        '
        IRILabel.AutoSize = True
        IRILabel.Location = New System.Drawing.Point(14, 129)
        IRILabel.Name = "IRILabel"
        IRILabel.Size = New System.Drawing.Size(24, 13)
        IRILabel.TabIndex = 49
        IRILabel.Text = "IRI:"
        '
        'IRRLabel
        '
        IRRLabel.AutoSize = True
        IRRLabel.Location = New System.Drawing.Point(9, 103)
        IRRLabel.Name = "IRRLabel"
        IRRLabel.Size = New System.Drawing.Size(29, 13)
        IRRLabel.TabIndex = 47
        IRRLabel.Text = "IRR:"
        '
        'lblIFD
        '
        lblIFD.AutoSize = True
        lblIFD.Location = New System.Drawing.Point(11, 207)
        lblIFD.Name = "IFDLabel"
        lblIFD.Size = New System.Drawing.Size(27, 13)
        lblIFD.TabIndex = 55
        lblIFD.Text = "IFD:"
        '
        'grpOps
        '
        Me.grpOps.Controls.Add(Me.cmdCancelEdits)
        Me.grpOps.Controls.Add(Me.cmdSave)
        Me.grpOps.Controls.Add(Me.cmdEdit)
        Me.grpOps.Controls.Add(Me.lstNAME)
        Me.grpOps.Controls.Add(Me.cmdDelete)
        Me.grpOps.Controls.Add(Me.cmdAdd)
        Me.grpOps.Location = New System.Drawing.Point(12, 12)
        Me.grpOps.Name = "grpOps"
        Me.grpOps.Size = New System.Drawing.Size(230, 251)
        Me.grpOps.TabIndex = 69
        Me.grpOps.TabStop = False
        Me.grpOps.Text = "Management Schedules"
        '
        'cmdCancelEdits
        '
        Me.cmdCancelEdits.Enabled = False
        Me.cmdCancelEdits.Location = New System.Drawing.Point(139, 215)
        Me.cmdCancelEdits.Name = "cmdCancelEdits"
        Me.cmdCancelEdits.Size = New System.Drawing.Size(78, 24)
        Me.cmdCancelEdits.TabIndex = 71
        Me.cmdCancelEdits.Text = "Cancel Edits"
        Me.ToolTip1.SetToolTip(Me.cmdCancelEdits, "Cancel pending edits.")
        Me.cmdCancelEdits.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(15, 215)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(79, 24)
        Me.cmdSave.TabIndex = 70
        Me.cmdSave.Text = "Save Edits"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save pending eidts.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(92, 185)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(48, 24)
        Me.cmdEdit.TabIndex = 69
        Me.cmdEdit.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Edit the currently selected schedule.")
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'lstNAME
        '
        Me.lstNAME.FormattingEnabled = True
        Me.lstNAME.Location = New System.Drawing.Point(15, 19)
        Me.lstNAME.Name = "lstNAME"
        Me.lstNAME.Size = New System.Drawing.Size(202, 160)
        Me.lstNAME.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lstNAME, "List of management schedules in current project database. The selected schedule i" & _
                "s active.")
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(169, 185)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(48, 24)
        Me.cmdDelete.TabIndex = 64
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete the currently selected schedule.")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(15, 185)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(48, 24)
        Me.cmdAdd.TabIndex = 65
        Me.cmdAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add a new manegemnet schedule by copying the selected schedule.")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtNIRR)
        Me.GroupBox4.Controls.Add(lblNIRR)
        Me.GroupBox4.Controls.Add(IFALabel)
        Me.GroupBox4.Controls.Add(Me.txtIRR)
        Me.GroupBox4.Controls.Add(Me.txtLM)
        Me.GroupBox4.Controls.Add(Me.txtIFA)
        Me.GroupBox4.Controls.Add(LMLabel)
        Me.GroupBox4.Controls.Add(IRILabel)
        Me.GroupBox4.Controls.Add(IRRLabel)
        Me.GroupBox4.Controls.Add(Me.txtIFD)
        Me.GroupBox4.Controls.Add(lblIFD)
        Me.GroupBox4.Controls.Add(Me.txtIRI)
        Me.GroupBox4.Controls.Add(DESCLabel)
        Me.GroupBox4.Controls.Add(Me.txtDESC)
        Me.GroupBox4.Controls.Add(FDSFLabel)
        Me.GroupBox4.Controls.Add(Me.txtNRO)
        Me.GroupBox4.Controls.Add(Me.txtBIR)
        Me.GroupBox4.Controls.Add(Me.txtFDSF)
        Me.GroupBox4.Controls.Add(BIRLabel)
        Me.GroupBox4.Controls.Add(NROLabel)
        Me.GroupBox4.Controls.Add(IFFRLabel)
        Me.GroupBox4.Controls.Add(lblDRT)
        Me.GroupBox4.Controls.Add(Me.txtEFI)
        Me.GroupBox4.Controls.Add(Me.txtIFFR)
        Me.GroupBox4.Controls.Add(Me.txtDRT)
        Me.GroupBox4.Controls.Add(EFILabel)
        Me.GroupBox4.Controls.Add(IDRLabel)
        Me.GroupBox4.Controls.Add(lblFMX)
        Me.GroupBox4.Controls.Add(Me.txtVIMX)
        Me.GroupBox4.Controls.Add(Me.txtIDR)
        Me.GroupBox4.Controls.Add(Me.txtFMX)
        Me.GroupBox4.Controls.Add(VIMXLabel)
        Me.GroupBox4.Controls.Add(FNPLabel)
        Me.GroupBox4.Controls.Add(Me.txtARMN)
        Me.GroupBox4.Controls.Add(Me.txtFNP)
        Me.GroupBox4.Controls.Add(ARMNLabel)
        Me.GroupBox4.Controls.Add(BFTLabel)
        Me.GroupBox4.Controls.Add(Me.txtARMX)
        Me.GroupBox4.Controls.Add(Me.txtBFT)
        Me.GroupBox4.Controls.Add(ARMXLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(248, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(442, 251)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "General Management Settings"
        '
        'txtNIRR
        '
        Me.txtNIRR.Location = New System.Drawing.Point(44, 74)
        Me.txtNIRR.Name = "txtNIRR"
        Me.txtNIRR.Size = New System.Drawing.Size(100, 20)
        Me.txtNIRR.TabIndex = 46
        '
        'txtIRR
        '
        Me.txtIRR.Location = New System.Drawing.Point(44, 100)
        Me.txtIRR.Name = "txtIRR"
        Me.txtIRR.Size = New System.Drawing.Size(100, 20)
        Me.txtIRR.TabIndex = 48
        '
        'txtLM
        '
        Me.txtLM.Location = New System.Drawing.Point(44, 178)
        Me.txtLM.Name = "txtLM"
        Me.txtLM.Size = New System.Drawing.Size(100, 20)
        Me.txtLM.TabIndex = 54
        '
        'txtIFA
        '
        Me.txtIFA.Location = New System.Drawing.Point(44, 152)
        Me.txtIFA.Name = "txtIFA"
        Me.txtIFA.Size = New System.Drawing.Size(100, 20)
        Me.txtIFA.TabIndex = 52
        '
        'txtIFD
        '
        Me.txtIFD.Location = New System.Drawing.Point(44, 204)
        Me.txtIFD.Name = "txtIFD"
        Me.txtIFD.Size = New System.Drawing.Size(100, 20)
        Me.txtIFD.TabIndex = 56
        '
        'txtIRI
        '
        Me.txtIRI.Location = New System.Drawing.Point(44, 126)
        Me.txtIRI.Name = "txtIRI"
        Me.txtIRI.Size = New System.Drawing.Size(100, 20)
        Me.txtIRI.TabIndex = 50
        '
        'txtDESC
        '
        Me.txtDESC.Location = New System.Drawing.Point(46, 19)
        Me.txtDESC.Name = "txtDESC"
        Me.txtDESC.Size = New System.Drawing.Size(383, 20)
        Me.txtDESC.TabIndex = 44
        '
        'txtNRO
        '
        Me.txtNRO.Location = New System.Drawing.Point(46, 47)
        Me.txtNRO.Name = "txtNRO"
        Me.txtNRO.ReadOnly = True
        Me.txtNRO.Size = New System.Drawing.Size(100, 20)
        Me.txtNRO.TabIndex = 6
        '
        'txtBIR
        '
        Me.txtBIR.Location = New System.Drawing.Point(189, 100)
        Me.txtBIR.Name = "txtBIR"
        Me.txtBIR.Size = New System.Drawing.Size(100, 20)
        Me.txtBIR.TabIndex = 24
        '
        'txtFDSF
        '
        Me.txtFDSF.Location = New System.Drawing.Point(329, 150)
        Me.txtFDSF.Name = "txtFDSF"
        Me.txtFDSF.Size = New System.Drawing.Size(100, 20)
        Me.txtFDSF.TabIndex = 42
        '
        'txtEFI
        '
        Me.txtEFI.Location = New System.Drawing.Point(189, 124)
        Me.txtEFI.Name = "txtEFI"
        Me.txtEFI.Size = New System.Drawing.Size(100, 20)
        Me.txtEFI.TabIndex = 26
        '
        'txtIFFR
        '
        Me.txtIFFR.Location = New System.Drawing.Point(189, 74)
        Me.txtIFFR.Name = "txtIFFR"
        Me.txtIFFR.Size = New System.Drawing.Size(100, 20)
        Me.txtIFFR.TabIndex = 22
        '
        'txtDRT
        '
        Me.txtDRT.Location = New System.Drawing.Point(329, 125)
        Me.txtDRT.Name = "txtDRT"
        Me.txtDRT.Size = New System.Drawing.Size(100, 20)
        Me.txtDRT.TabIndex = 40
        '
        'txtVIMX
        '
        Me.txtVIMX.Location = New System.Drawing.Point(189, 150)
        Me.txtVIMX.Name = "txtVIMX"
        Me.txtVIMX.Size = New System.Drawing.Size(100, 20)
        Me.txtVIMX.TabIndex = 28
        '
        'txtIDR
        '
        Me.txtIDR.Location = New System.Drawing.Point(189, 47)
        Me.txtIDR.Name = "txtIDR"
        Me.txtIDR.Size = New System.Drawing.Size(100, 20)
        Me.txtIDR.TabIndex = 20
        '
        'txtFMX
        '
        Me.txtFMX.Location = New System.Drawing.Point(329, 99)
        Me.txtFMX.Name = "txtFMX"
        Me.txtFMX.Size = New System.Drawing.Size(100, 20)
        Me.txtFMX.TabIndex = 38
        '
        'txtARMN
        '
        Me.txtARMN.Location = New System.Drawing.Point(189, 176)
        Me.txtARMN.Name = "txtARMN"
        Me.txtARMN.Size = New System.Drawing.Size(100, 20)
        Me.txtARMN.TabIndex = 30
        '
        'txtFNP
        '
        Me.txtFNP.Location = New System.Drawing.Point(329, 73)
        Me.txtFNP.Name = "txtFNP"
        Me.txtFNP.Size = New System.Drawing.Size(100, 20)
        Me.txtFNP.TabIndex = 36
        '
        'txtARMX
        '
        Me.txtARMX.Location = New System.Drawing.Point(189, 202)
        Me.txtARMX.Name = "txtARMX"
        Me.txtARMX.Size = New System.Drawing.Size(100, 20)
        Me.txtARMX.TabIndex = 32
        '
        'txtBFT
        '
        Me.txtBFT.Location = New System.Drawing.Point(329, 47)
        Me.txtBFT.Name = "txtBFT"
        Me.txtBFT.Size = New System.Drawing.Size(100, 20)
        Me.txtBFT.TabIndex = 34
        '
        'grpMgtOps
        '
        Me.grpMgtOps.Controls.Add(Me.txtJX3)
        Me.grpMgtOps.Controls.Add(RCTWLabel)
        Me.grpMgtOps.Controls.Add(Me.txtJX2)
        Me.grpMgtOps.Controls.Add(Me.Button1)
        Me.grpMgtOps.Controls.Add(SLPLabel)
        Me.grpMgtOps.Controls.Add(Me.txtJX1)
        Me.grpMgtOps.Controls.Add(XCTLabel)
        Me.grpMgtOps.Controls.Add(Me.dgMGT_OPS)
        Me.grpMgtOps.Controls.Add(Me.cmdAddYear)
        Me.grpMgtOps.Controls.Add(Me.cmdDelYear)
        Me.grpMgtOps.Controls.Add(Me.cmdAddOp)
        Me.grpMgtOps.Controls.Add(Me.cmdEditOp)
        Me.grpMgtOps.Controls.Add(Me.cmdDelOp)
        Me.grpMgtOps.Location = New System.Drawing.Point(12, 269)
        Me.grpMgtOps.Name = "grpMgtOps"
        Me.grpMgtOps.Size = New System.Drawing.Size(372, 273)
        Me.grpMgtOps.TabIndex = 71
        Me.grpMgtOps.TabStop = False
        Me.grpMgtOps.Text = "Management Operations"
        '
        'txtJX3
        '
        Me.txtJX3.Location = New System.Drawing.Point(230, -179)
        Me.txtJX3.Name = "txtJX3"
        Me.txtJX3.Size = New System.Drawing.Size(47, 20)
        Me.txtJX3.TabIndex = 176
        '
        'txtJX2
        '
        Me.txtJX2.Location = New System.Drawing.Point(149, -180)
        Me.txtJX2.Name = "txtJX2"
        Me.txtJX2.Size = New System.Drawing.Size(47, 20)
        Me.txtJX2.TabIndex = 175
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(595, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 32)
        Me.Button1.TabIndex = 170
        Me.Button1.Text = "Exit"
        '
        'txtJX1
        '
        Me.txtJX1.Location = New System.Drawing.Point(56, -180)
        Me.txtJX1.Name = "txtJX1"
        Me.txtJX1.ReadOnly = True
        Me.txtJX1.Size = New System.Drawing.Size(47, 20)
        Me.txtJX1.TabIndex = 172
        '
        'dgMGT_OPS
        '
        Me.dgMGT_OPS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgMGT_OPS.Location = New System.Drawing.Point(15, 19)
        Me.dgMGT_OPS.MultiSelect = False
        Me.dgMGT_OPS.Name = "dgMGT_OPS"
        Me.dgMGT_OPS.ReadOnly = True
        Me.dgMGT_OPS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgMGT_OPS.Size = New System.Drawing.Size(312, 186)
        Me.dgMGT_OPS.TabIndex = 2
        '
        'cmdAddYear
        '
        Me.cmdAddYear.Location = New System.Drawing.Point(15, 241)
        Me.cmdAddYear.Name = "cmdAddYear"
        Me.cmdAddYear.Size = New System.Drawing.Size(100, 23)
        Me.cmdAddYear.TabIndex = 59
        Me.cmdAddYear.Text = "Add Year"
        Me.ToolTip1.SetToolTip(Me.cmdAddYear, "Add additional year to the schedule.")
        '
        'cmdDelYear
        '
        Me.cmdDelYear.Location = New System.Drawing.Point(121, 241)
        Me.cmdDelYear.Name = "cmdDelYear"
        Me.cmdDelYear.Size = New System.Drawing.Size(100, 23)
        Me.cmdDelYear.TabIndex = 61
        Me.cmdDelYear.Text = "Delete Year"
        Me.ToolTip1.SetToolTip(Me.cmdDelYear, "Delete all operations from selected year.")
        '
        'cmdAddOp
        '
        Me.cmdAddOp.Location = New System.Drawing.Point(15, 212)
        Me.cmdAddOp.Name = "cmdAddOp"
        Me.cmdAddOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdAddOp.TabIndex = 60
        Me.cmdAddOp.Text = "Add Operation"
        Me.ToolTip1.SetToolTip(Me.cmdAddOp, "Add operation to current schedule.")
        '
        'cmdEditOp
        '
        Me.cmdEditOp.Location = New System.Drawing.Point(121, 212)
        Me.cmdEditOp.Name = "cmdEditOp"
        Me.cmdEditOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdEditOp.TabIndex = 63
        Me.cmdEditOp.Text = "Edit Operation"
        Me.ToolTip1.SetToolTip(Me.cmdEditOp, "Edit selected operation.")
        '
        'cmdDelOp
        '
        Me.cmdDelOp.Location = New System.Drawing.Point(227, 212)
        Me.cmdDelOp.Name = "cmdDelOp"
        Me.cmdDelOp.Size = New System.Drawing.Size(100, 23)
        Me.cmdDelOp.TabIndex = 62
        Me.cmdDelOp.Text = "Delete Operation"
        Me.ToolTip1.SetToolTip(Me.cmdDelOp, "Delete selected operation.")
        '
        'txtFN
        '
        Me.txtFN.Location = New System.Drawing.Point(46, 100)
        Me.txtFN.Name = "txtFN"
        Me.txtFN.Size = New System.Drawing.Size(100, 20)
        Me.txtFN.TabIndex = 184
        '
        'txtFP
        '
        Me.txtFP.Location = New System.Drawing.Point(46, 126)
        Me.txtFP.Name = "txtFP"
        Me.txtFP.Size = New System.Drawing.Size(100, 20)
        Me.txtFP.TabIndex = 186
        '
        'txtFPO
        '
        Me.txtFPO.Location = New System.Drawing.Point(46, 204)
        Me.txtFPO.Name = "txtFPO"
        Me.txtFPO.Size = New System.Drawing.Size(100, 20)
        Me.txtFPO.TabIndex = 192
        '
        'txtFNO
        '
        Me.txtFNO.Location = New System.Drawing.Point(46, 178)
        Me.txtFNO.Name = "txtFNO"
        Me.txtFNO.Size = New System.Drawing.Size(100, 20)
        Me.txtFNO.TabIndex = 190
        '
        'txtWFO
        '
        Me.txtWFO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWFO.Location = New System.Drawing.Point(46, 230)
        Me.txtWFO.Name = "txtWFO"
        Me.txtWFO.Size = New System.Drawing.Size(100, 20)
        Me.txtWFO.TabIndex = 194
        '
        'txtFDP
        '
        Me.txtFDP.Location = New System.Drawing.Point(46, 152)
        Me.txtFDP.Name = "txtFDP"
        Me.txtFDP.Size = New System.Drawing.Size(100, 20)
        Me.txtFDP.TabIndex = 188
        '
        'txtDAY
        '
        Me.txtDAY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDAY.Location = New System.Drawing.Point(46, 74)
        Me.txtDAY.Name = "txtDAY"
        Me.txtDAY.Size = New System.Drawing.Size(100, 20)
        Me.txtDAY.TabIndex = 182
        '
        'txtMON
        '
        Me.txtMON.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMON.Location = New System.Drawing.Point(46, 48)
        Me.txtMON.Name = "txtMON"
        Me.txtMON.Size = New System.Drawing.Size(100, 20)
        Me.txtMON.TabIndex = 181
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(46, 22)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.Size = New System.Drawing.Size(100, 20)
        Me.txtYear.TabIndex = 178
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 545)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 117
        Me.Label1.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(15, 561)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(603, 87)
        Me.txtDef.TabIndex = 116
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(638, 616)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(52, 32)
        Me.cmdCancel.TabIndex = 118
        Me.cmdCancel.Text = "Exit"
        '
        'grpOpParams
        '
        Me.grpOpParams.Controls.Add(Me.Label5)
        Me.grpOpParams.Controls.Add(Me.lblCRP)
        Me.grpOpParams.Controls.Add(Me.lblCOD)
        Me.grpOpParams.Controls.Add(Me.cmdCancelOp)
        Me.grpOpParams.Controls.Add(Me.cmdOKOp)
        Me.grpOpParams.Controls.Add(Me.lblP6)
        Me.grpOpParams.Controls.Add(Me.lblP5)
        Me.grpOpParams.Controls.Add(Me.lblP4)
        Me.grpOpParams.Controls.Add(Me.lblP3)
        Me.grpOpParams.Controls.Add(Me.lblP2)
        Me.grpOpParams.Controls.Add(Me.lblP1)
        Me.grpOpParams.Controls.Add(Me.cmdCRP)
        Me.grpOpParams.Controls.Add(Me.cmdCOD)
        Me.grpOpParams.Controls.Add(Me.txtCOD)
        Me.grpOpParams.Controls.Add(Me.txtCRP)
        Me.grpOpParams.Controls.Add(Me.txtCND)
        Me.grpOpParams.Controls.Add(Me.txtPHU)
        Me.grpOpParams.Controls.Add(Me.txtMAT)
        Me.grpOpParams.Controls.Add(Me.txtPLANTPO)
        Me.grpOpParams.Controls.Add(Me.txtVIRR)
        Me.grpOpParams.Controls.Add(Me.txtFN)
        Me.grpOpParams.Controls.Add(Me.txtYear)
        Me.grpOpParams.Controls.Add(Label2)
        Me.grpOpParams.Controls.Add(Label4)
        Me.grpOpParams.Controls.Add(Me.txtFP)
        Me.grpOpParams.Controls.Add(Label3)
        Me.grpOpParams.Controls.Add(Me.txtFPO)
        Me.grpOpParams.Controls.Add(Me.txtMON)
        Me.grpOpParams.Controls.Add(Me.txtFNO)
        Me.grpOpParams.Controls.Add(Me.txtDAY)
        Me.grpOpParams.Controls.Add(Me.txtFDP)
        Me.grpOpParams.Controls.Add(Me.txtWFO)
        Me.grpOpParams.Location = New System.Drawing.Point(392, 269)
        Me.grpOpParams.Name = "grpOpParams"
        Me.grpOpParams.Size = New System.Drawing.Size(298, 273)
        Me.grpOpParams.TabIndex = 119
        Me.grpOpParams.TabStop = False
        Me.grpOpParams.Text = "Operation Parameters"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label5.Location = New System.Drawing.Point(192, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 61)
        Me.Label5.TabIndex = 159
        Me.Label5.Text = "Inputs highlighted in green require special user consideration."
        '
        'lblCRP
        '
        Me.lblCRP.AutoSize = True
        Me.lblCRP.Location = New System.Drawing.Point(205, 132)
        Me.lblCRP.Name = "lblCRP"
        Me.lblCRP.Size = New System.Drawing.Size(39, 13)
        Me.lblCRP.TabIndex = 213
        Me.lblCRP.Text = "Label6"
        Me.lblCRP.Visible = False
        '
        'lblCOD
        '
        Me.lblCOD.AutoSize = True
        Me.lblCOD.Location = New System.Drawing.Point(205, 106)
        Me.lblCOD.Name = "lblCOD"
        Me.lblCOD.Size = New System.Drawing.Size(39, 13)
        Me.lblCOD.TabIndex = 212
        Me.lblCOD.Text = "Label5"
        Me.lblCOD.Visible = False
        '
        'cmdCancelOp
        '
        Me.cmdCancelOp.Location = New System.Drawing.Point(180, 233)
        Me.cmdCancelOp.Name = "cmdCancelOp"
        Me.cmdCancelOp.Size = New System.Drawing.Size(48, 24)
        Me.cmdCancelOp.TabIndex = 211
        Me.cmdCancelOp.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancelOp, "Cancel edits to operation.")
        Me.cmdCancelOp.UseVisualStyleBackColor = True
        '
        'cmdOKOp
        '
        Me.cmdOKOp.Location = New System.Drawing.Point(239, 233)
        Me.cmdOKOp.Name = "cmdOKOp"
        Me.cmdOKOp.Size = New System.Drawing.Size(48, 24)
        Me.cmdOKOp.TabIndex = 210
        Me.cmdOKOp.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.cmdOKOp, "Accept edits to operation.")
        Me.cmdOKOp.UseVisualStyleBackColor = True
        '
        'lblP6
        '
        Me.lblP6.AutoSize = True
        Me.lblP6.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP6.Location = New System.Drawing.Point(2, 233)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(23, 13)
        Me.lblP6.TabIndex = 209
        Me.lblP6.Text = "P6:"
        '
        'lblP5
        '
        Me.lblP5.AutoSize = True
        Me.lblP5.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP5.Location = New System.Drawing.Point(8, 207)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(23, 13)
        Me.lblP5.TabIndex = 208
        Me.lblP5.Text = "P5:"
        '
        'lblP4
        '
        Me.lblP4.AutoSize = True
        Me.lblP4.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP4.Location = New System.Drawing.Point(8, 183)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(23, 13)
        Me.lblP4.TabIndex = 207
        Me.lblP4.Text = "P4:"
        '
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP3.Location = New System.Drawing.Point(8, 157)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(23, 13)
        Me.lblP3.TabIndex = 206
        Me.lblP3.Text = "P3:"
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP2.Location = New System.Drawing.Point(8, 131)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(23, 13)
        Me.lblP2.TabIndex = 205
        Me.lblP2.Text = "P2:"
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblP1.Location = New System.Drawing.Point(8, 103)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(23, 13)
        Me.lblP1.TabIndex = 204
        Me.lblP1.Text = "P1:"
        '
        'cmdCRP
        '
        Me.cmdCRP.Enabled = False
        Me.cmdCRP.Location = New System.Drawing.Point(151, 127)
        Me.cmdCRP.Name = "cmdCRP"
        Me.cmdCRP.Size = New System.Drawing.Size(47, 23)
        Me.cmdCRP.TabIndex = 203
        Me.cmdCRP.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.cmdCRP, "Choose crop.")
        Me.cmdCRP.UseVisualStyleBackColor = True
        '
        'cmdCOD
        '
        Me.cmdCOD.Enabled = False
        Me.cmdCOD.Location = New System.Drawing.Point(151, 101)
        Me.cmdCOD.Name = "cmdCOD"
        Me.cmdCOD.Size = New System.Drawing.Size(47, 23)
        Me.cmdCOD.TabIndex = 202
        Me.cmdCOD.Text = "Select"
        Me.ToolTip1.SetToolTip(Me.cmdCOD, "Choose specific operation.")
        Me.cmdCOD.UseVisualStyleBackColor = True
        '
        'txtCOD
        '
        Me.txtCOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCOD.Location = New System.Drawing.Point(45, 99)
        Me.txtCOD.Name = "txtCOD"
        Me.txtCOD.Size = New System.Drawing.Size(100, 20)
        Me.txtCOD.TabIndex = 196
        '
        'txtCRP
        '
        Me.txtCRP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCRP.Location = New System.Drawing.Point(46, 126)
        Me.txtCRP.Name = "txtCRP"
        Me.txtCRP.Size = New System.Drawing.Size(100, 20)
        Me.txtCRP.TabIndex = 197
        '
        'txtCND
        '
        Me.txtCND.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCND.Location = New System.Drawing.Point(47, 204)
        Me.txtCND.Name = "txtCND"
        Me.txtCND.Size = New System.Drawing.Size(100, 20)
        Me.txtCND.TabIndex = 200
        '
        'txtPHU
        '
        Me.txtPHU.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPHU.Location = New System.Drawing.Point(47, 178)
        Me.txtPHU.Name = "txtPHU"
        Me.txtPHU.Size = New System.Drawing.Size(100, 20)
        Me.txtPHU.TabIndex = 199
        '
        'txtMAT
        '
        Me.txtMAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMAT.Location = New System.Drawing.Point(45, 152)
        Me.txtMAT.Name = "txtMAT"
        Me.txtMAT.Size = New System.Drawing.Size(100, 20)
        Me.txtMAT.TabIndex = 198
        '
        'txtPLANTPO
        '
        Me.txtPLANTPO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPLANTPO.Location = New System.Drawing.Point(62, 230)
        Me.txtPLANTPO.Name = "txtPLANTPO"
        Me.txtPLANTPO.Size = New System.Drawing.Size(83, 20)
        Me.txtPLANTPO.TabIndex = 201
        '
        'txtVIRR
        '
        Me.txtVIRR.Location = New System.Drawing.Point(191, 76)
        Me.txtVIRR.Name = "txtVIRR"
        Me.txtVIRR.Size = New System.Drawing.Size(100, 20)
        Me.txtVIRR.TabIndex = 195
        '
        'frmMGTEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 660)
        Me.Controls.Add(Me.grpOpParams)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.grpMgtOps)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.grpOps)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMGTEdit"
        Me.Text = "Edit ALMANAC Management Schedules"
        Me.grpOps.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grpMgtOps.ResumeLayout(False)
        Me.grpMgtOps.PerformLayout()
        CType(Me.dgMGT_OPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOpParams.ResumeLayout(False)
        Me.grpOpParams.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
