Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWindEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim WIDLabel As System.Windows.Forms.Label
        Dim ELEVLabel As System.Windows.Forms.Label
        Dim STATELabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim LONLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWindEdit))
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpMonthlyParms = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblWeatherUnits = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtDec = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtJun = New System.Windows.Forms.TextBox
        Me.cboParam = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtNov = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtMay = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtOct = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtApr = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtSep = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtMar = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAug = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtFeb = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtJul = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtJan = New System.Windows.Forms.TextBox
        Me.grpStationPars = New System.Windows.Forms.GroupBox
        Me.txtWID = New System.Windows.Forms.TextBox
        Me.txtSTATE = New System.Windows.Forms.TextBox
        Me.txtELEV = New System.Windows.Forms.TextBox
        Me.txtLAT = New System.Windows.Forms.TextBox
        Me.txtLON = New System.Windows.Forms.TextBox
        Me.lstStation = New System.Windows.Forms.ListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.chkUpdateMaster = New System.Windows.Forms.CheckBox
        WIDLabel = New System.Windows.Forms.Label
        ELEVLabel = New System.Windows.Forms.Label
        STATELabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        LONLabel = New System.Windows.Forms.Label
        Me.grpMonthlyParms.SuspendLayout()
        Me.grpStationPars.SuspendLayout()
        Me.SuspendLayout()
        '
        'WIDLabel
        '
        WIDLabel.AutoSize = True
        WIDLabel.Location = New System.Drawing.Point(12, 31)
        WIDLabel.Name = "WIDLabel"
        WIDLabel.Size = New System.Drawing.Size(32, 13)
        WIDLabel.TabIndex = 14
        WIDLabel.Text = "WID:"
        '
        'ELEVLabel
        '
        ELEVLabel.AutoSize = True
        ELEVLabel.Location = New System.Drawing.Point(310, 66)
        ELEVLabel.Name = "ELEVLabel"
        ELEVLabel.Size = New System.Drawing.Size(37, 13)
        ELEVLabel.TabIndex = 10
        ELEVLabel.Text = "ELEV:"
        '
        'STATELabel
        '
        STATELabel.AutoSize = True
        STATELabel.Location = New System.Drawing.Point(151, 31)
        STATELabel.Name = "STATELabel"
        STATELabel.Size = New System.Drawing.Size(45, 13)
        STATELabel.TabIndex = 2
        STATELabel.Text = "STATE:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(168, 66)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(30, 13)
        Label3.TabIndex = 6
        Label3.Text = "LAT:"
        '
        'LONLabel
        '
        LONLabel.AutoSize = True
        LONLabel.Location = New System.Drawing.Point(12, 66)
        LONLabel.Name = "LONLabel"
        LONLabel.Size = New System.Drawing.Size(32, 13)
        LONLabel.TabIndex = 8
        LONLabel.Text = "LON:"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 352)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(64, 31)
        Me.cmdAdd.TabIndex = 94
        Me.cmdAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add a new weather station based on parameters of selected wind station.")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(124, 352)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(64, 31)
        Me.cmdDelete.TabIndex = 93
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete selected wind station.")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Enabled = False
        Me.cmdDefault.Location = New System.Drawing.Point(691, 198)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(81, 31)
        Me.cmdDefault.TabIndex = 92
        Me.cmdDefault.Text = "Set Default"
        Me.ToolTip1.SetToolTip(Me.cmdDefault, "Set wind parametrs back to ALMANAC default values.")
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(691, 160)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 91
        Me.cmdSave.Text = "Save Edits"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save pending edits.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(691, 84)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 90
        Me.cmdEdit.Text = "Edit Station"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Edit parameters of selected wind station.")
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(691, 122)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 89
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.ToolTip1.SetToolTip(Me.cmdCancelEdit, "Cancel pending edits.")
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(691, 237)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 88
        Me.cmdCancel.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close wind edit interface.")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'grpMonthlyParms
        '
        Me.grpMonthlyParms.Controls.Add(Me.Label1)
        Me.grpMonthlyParms.Controls.Add(Me.lblWeatherUnits)
        Me.grpMonthlyParms.Controls.Add(Me.Label23)
        Me.grpMonthlyParms.Controls.Add(Me.txtDec)
        Me.grpMonthlyParms.Controls.Add(Me.Label25)
        Me.grpMonthlyParms.Controls.Add(Me.txtJun)
        Me.grpMonthlyParms.Controls.Add(Me.cboParam)
        Me.grpMonthlyParms.Controls.Add(Me.Label27)
        Me.grpMonthlyParms.Controls.Add(Me.txtNov)
        Me.grpMonthlyParms.Controls.Add(Me.Label28)
        Me.grpMonthlyParms.Controls.Add(Me.txtMay)
        Me.grpMonthlyParms.Controls.Add(Me.Label19)
        Me.grpMonthlyParms.Controls.Add(Me.txtOct)
        Me.grpMonthlyParms.Controls.Add(Me.Label20)
        Me.grpMonthlyParms.Controls.Add(Me.txtApr)
        Me.grpMonthlyParms.Controls.Add(Me.Label21)
        Me.grpMonthlyParms.Controls.Add(Me.txtSep)
        Me.grpMonthlyParms.Controls.Add(Me.Label22)
        Me.grpMonthlyParms.Controls.Add(Me.txtMar)
        Me.grpMonthlyParms.Controls.Add(Me.Label9)
        Me.grpMonthlyParms.Controls.Add(Me.txtAug)
        Me.grpMonthlyParms.Controls.Add(Me.Label18)
        Me.grpMonthlyParms.Controls.Add(Me.txtFeb)
        Me.grpMonthlyParms.Controls.Add(Me.Label24)
        Me.grpMonthlyParms.Controls.Add(Me.txtJul)
        Me.grpMonthlyParms.Controls.Add(Me.Label26)
        Me.grpMonthlyParms.Controls.Add(Me.txtJan)
        Me.grpMonthlyParms.Location = New System.Drawing.Point(204, 128)
        Me.grpMonthlyParms.Name = "grpMonthlyParms"
        Me.grpMonthlyParms.Size = New System.Drawing.Size(472, 140)
        Me.grpMonthlyParms.TabIndex = 87
        Me.grpMonthlyParms.TabStop = False
        Me.grpMonthlyParms.Text = "Monthly Parameters"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 16)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Select Parameter"
        '
        'lblWeatherUnits
        '
        Me.lblWeatherUnits.Location = New System.Drawing.Point(272, 19)
        Me.lblWeatherUnits.Name = "lblWeatherUnits"
        Me.lblWeatherUnits.Size = New System.Drawing.Size(56, 16)
        Me.lblWeatherUnits.TabIndex = 96
        Me.lblWeatherUnits.Text = "()"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(389, 91)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 16)
        Me.Label23.TabIndex = 95
        Me.Label23.Text = "Dec"
        '
        'txtDec
        '
        Me.txtDec.Location = New System.Drawing.Point(389, 107)
        Me.txtDec.Name = "txtDec"
        Me.txtDec.Size = New System.Drawing.Size(64, 20)
        Me.txtDec.TabIndex = 83
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(389, 43)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 16)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "Jun"
        '
        'txtJun
        '
        Me.txtJun.Location = New System.Drawing.Point(389, 59)
        Me.txtJun.Name = "txtJun"
        Me.txtJun.Size = New System.Drawing.Size(64, 20)
        Me.txtJun.TabIndex = 77
        '
        'cboParam
        '
        Me.cboParam.FormattingEnabled = True
        Me.cboParam.Items.AddRange(New Object() {"WVL", "DIR1", "DIR2", "DIR3", "DIR4", "DIR5", "DIR6", "DIR7", "DIR8", "DIR9", "DIR10", "DIR11", "DIR12", "DIR13", "DIR14", "DIR15", "DIR16"})
        Me.cboParam.Location = New System.Drawing.Point(134, 16)
        Me.cboParam.Name = "cboParam"
        Me.cboParam.Size = New System.Drawing.Size(121, 21)
        Me.cboParam.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(317, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 16)
        Me.Label27.TabIndex = 93
        Me.Label27.Text = "Nov"
        '
        'txtNov
        '
        Me.txtNov.Location = New System.Drawing.Point(317, 107)
        Me.txtNov.Name = "txtNov"
        Me.txtNov.Size = New System.Drawing.Size(64, 20)
        Me.txtNov.TabIndex = 82
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(317, 43)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 16)
        Me.Label28.TabIndex = 92
        Me.Label28.Text = "May"
        '
        'txtMay
        '
        Me.txtMay.Location = New System.Drawing.Point(317, 59)
        Me.txtMay.Name = "txtMay"
        Me.txtMay.Size = New System.Drawing.Size(64, 20)
        Me.txtMay.TabIndex = 76
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(245, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 16)
        Me.Label19.TabIndex = 91
        Me.Label19.Text = "Oct"
        '
        'txtOct
        '
        Me.txtOct.Location = New System.Drawing.Point(245, 107)
        Me.txtOct.Name = "txtOct"
        Me.txtOct.Size = New System.Drawing.Size(64, 20)
        Me.txtOct.TabIndex = 81
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(245, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 16)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "Apr"
        '
        'txtApr
        '
        Me.txtApr.Location = New System.Drawing.Point(245, 59)
        Me.txtApr.Name = "txtApr"
        Me.txtApr.Size = New System.Drawing.Size(64, 20)
        Me.txtApr.TabIndex = 75
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(173, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 16)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "Sep"
        '
        'txtSep
        '
        Me.txtSep.Location = New System.Drawing.Point(173, 107)
        Me.txtSep.Name = "txtSep"
        Me.txtSep.Size = New System.Drawing.Size(64, 20)
        Me.txtSep.TabIndex = 80
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(173, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 88
        Me.Label22.Text = "Mar"
        '
        'txtMar
        '
        Me.txtMar.Location = New System.Drawing.Point(173, 59)
        Me.txtMar.Name = "txtMar"
        Me.txtMar.Size = New System.Drawing.Size(64, 20)
        Me.txtMar.TabIndex = 74
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(101, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Aug"
        '
        'txtAug
        '
        Me.txtAug.Location = New System.Drawing.Point(101, 107)
        Me.txtAug.Name = "txtAug"
        Me.txtAug.Size = New System.Drawing.Size(64, 20)
        Me.txtAug.TabIndex = 79
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(101, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 86
        Me.Label18.Text = "Feb"
        '
        'txtFeb
        '
        Me.txtFeb.Location = New System.Drawing.Point(101, 59)
        Me.txtFeb.Name = "txtFeb"
        Me.txtFeb.Size = New System.Drawing.Size(64, 20)
        Me.txtFeb.TabIndex = 73
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(29, 91)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 16)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "Jul"
        '
        'txtJul
        '
        Me.txtJul.Location = New System.Drawing.Point(29, 107)
        Me.txtJul.Name = "txtJul"
        Me.txtJul.Size = New System.Drawing.Size(64, 20)
        Me.txtJul.TabIndex = 78
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(29, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 16)
        Me.Label26.TabIndex = 84
        Me.Label26.Text = "Jan"
        '
        'txtJan
        '
        Me.txtJan.Location = New System.Drawing.Point(29, 59)
        Me.txtJan.Name = "txtJan"
        Me.txtJan.Size = New System.Drawing.Size(64, 20)
        Me.txtJan.TabIndex = 72
        '
        'grpStationPars
        '
        Me.grpStationPars.Controls.Add(WIDLabel)
        Me.grpStationPars.Controls.Add(Me.txtWID)
        Me.grpStationPars.Controls.Add(Me.txtSTATE)
        Me.grpStationPars.Controls.Add(ELEVLabel)
        Me.grpStationPars.Controls.Add(STATELabel)
        Me.grpStationPars.Controls.Add(Me.txtELEV)
        Me.grpStationPars.Controls.Add(Label3)
        Me.grpStationPars.Controls.Add(Me.txtLAT)
        Me.grpStationPars.Controls.Add(LONLabel)
        Me.grpStationPars.Controls.Add(Me.txtLON)
        Me.grpStationPars.Location = New System.Drawing.Point(204, 28)
        Me.grpStationPars.Name = "grpStationPars"
        Me.grpStationPars.Size = New System.Drawing.Size(472, 94)
        Me.grpStationPars.TabIndex = 86
        Me.grpStationPars.TabStop = False
        Me.grpStationPars.Text = "Weather Station Parameters"
        '
        'txtWID
        '
        Me.txtWID.Location = New System.Drawing.Point(50, 28)
        Me.txtWID.Name = "txtWID"
        Me.txtWID.ReadOnly = True
        Me.txtWID.Size = New System.Drawing.Size(97, 20)
        Me.txtWID.TabIndex = 15
        '
        'txtSTATE
        '
        Me.txtSTATE.Location = New System.Drawing.Point(204, 28)
        Me.txtSTATE.Name = "txtSTATE"
        Me.txtSTATE.ReadOnly = True
        Me.txtSTATE.Size = New System.Drawing.Size(100, 20)
        Me.txtSTATE.TabIndex = 3
        '
        'txtELEV
        '
        Me.txtELEV.Location = New System.Drawing.Point(353, 63)
        Me.txtELEV.Name = "txtELEV"
        Me.txtELEV.Size = New System.Drawing.Size(100, 20)
        Me.txtELEV.TabIndex = 11
        '
        'txtLAT
        '
        Me.txtLAT.Location = New System.Drawing.Point(204, 63)
        Me.txtLAT.Name = "txtLAT"
        Me.txtLAT.Size = New System.Drawing.Size(100, 20)
        Me.txtLAT.TabIndex = 7
        '
        'txtLON
        '
        Me.txtLON.Location = New System.Drawing.Point(50, 63)
        Me.txtLON.Name = "txtLON"
        Me.txtLON.Size = New System.Drawing.Size(97, 20)
        Me.txtLON.TabIndex = 9
        '
        'lstStation
        '
        Me.lstStation.FormattingEnabled = True
        Me.lstStation.Location = New System.Drawing.Point(12, 30)
        Me.lstStation.Name = "lstStation"
        Me.lstStation.Size = New System.Drawing.Size(176, 316)
        Me.lstStation.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.lstStation, "List of wind stations in the current project database. Selected wind station is a" & _
                "ctive.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Select Wind Station"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(201, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(201, 299)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(572, 84)
        Me.txtDef.TabIndex = 155
        '
        'chkUpdateMaster
        '
        Me.chkUpdateMaster.AutoSize = True
        Me.chkUpdateMaster.Checked = True
        Me.chkUpdateMaster.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdateMaster.Enabled = False
        Me.chkUpdateMaster.Location = New System.Drawing.Point(658, 279)
        Me.chkUpdateMaster.Name = "chkUpdateMaster"
        Me.chkUpdateMaster.Size = New System.Drawing.Size(114, 17)
        Me.chkUpdateMaster.TabIndex = 164
        Me.chkUpdateMaster.Text = "Update Master DB"
        Me.chkUpdateMaster.UseVisualStyleBackColor = True
        Me.chkUpdateMaster.Visible = False
        '
        'frmWindEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 395)
        Me.Controls.Add(Me.chkUpdateMaster)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.grpMonthlyParms)
        Me.Controls.Add(Me.grpStationPars)
        Me.Controls.Add(Me.lstStation)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWindEdit"
        Me.Text = "Edit Wind Database"
        Me.grpMonthlyParms.ResumeLayout(False)
        Me.grpMonthlyParms.PerformLayout()
        Me.grpStationPars.ResumeLayout(False)
        Me.grpStationPars.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents grpMonthlyParms As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWeatherUnits As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtDec As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtJun As System.Windows.Forms.TextBox
    Friend WithEvents cboParam As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtNov As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtMay As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtOct As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtApr As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtSep As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMar As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAug As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtFeb As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtJul As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtJan As System.Windows.Forms.TextBox
    Friend WithEvents grpStationPars As System.Windows.Forms.GroupBox
    Friend WithEvents txtWID As System.Windows.Forms.TextBox
    Friend WithEvents txtSTATE As System.Windows.Forms.TextBox
    Friend WithEvents txtELEV As System.Windows.Forms.TextBox
    Friend WithEvents txtLAT As System.Windows.Forms.TextBox
    Friend WithEvents txtLON As System.Windows.Forms.TextBox
    Friend WithEvents lstStation As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents chkUpdateMaster As System.Windows.Forms.CheckBox
End Class
End Namespace
