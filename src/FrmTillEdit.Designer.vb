Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTillEdit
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
        Me.components = New System.ComponentModel.Container()
        Dim TILLabel As System.Windows.Forms.Label
        Dim TNUMLabel As System.Windows.Forms.Label
        Dim COTLLabel As System.Windows.Forms.Label
        Dim EMXLabel As System.Windows.Forms.Label
        Dim RRLabel As System.Windows.Forms.Label
        Dim TLDLabel As System.Windows.Forms.Label
        Dim RHTLabel As System.Windows.Forms.Label
        Dim RINLabel As System.Windows.Forms.Label
        Dim DKHLabel As System.Windows.Forms.Label
        Dim DKILabel As System.Windows.Forms.Label
        Dim IHCLabel As System.Windows.Forms.Label
        Dim HELabel As System.Windows.Forms.Label
        Dim ORHILabel As System.Windows.Forms.Label
        Dim SM14Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTillEdit))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstTIL = New System.Windows.Forms.ListBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtTNUM = New System.Windows.Forms.TextBox
        Me.txtCOTL = New System.Windows.Forms.TextBox
        Me.txtEMX = New System.Windows.Forms.TextBox
        Me.txtRR = New System.Windows.Forms.TextBox
        Me.txtTLD = New System.Windows.Forms.TextBox
        Me.txtRHT = New System.Windows.Forms.TextBox
        Me.txtRIN = New System.Windows.Forms.TextBox
        Me.txtDKH = New System.Windows.Forms.TextBox
        Me.txtDKI = New System.Windows.Forms.TextBox
        Me.cboIHC = New System.Windows.Forms.ComboBox
        Me.txtHE = New System.Windows.Forms.TextBox
        Me.txtORHI = New System.Windows.Forms.TextBox
        Me.txtSM14 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.chkUpdateMaster = New System.Windows.Forms.CheckBox
        TILLabel = New System.Windows.Forms.Label
        TNUMLabel = New System.Windows.Forms.Label
        COTLLabel = New System.Windows.Forms.Label
        EMXLabel = New System.Windows.Forms.Label
        RRLabel = New System.Windows.Forms.Label
        TLDLabel = New System.Windows.Forms.Label
        RHTLabel = New System.Windows.Forms.Label
        RINLabel = New System.Windows.Forms.Label
        DKHLabel = New System.Windows.Forms.Label
        DKILabel = New System.Windows.Forms.Label
        IHCLabel = New System.Windows.Forms.Label
        HELabel = New System.Windows.Forms.Label
        ORHILabel = New System.Windows.Forms.Label
        SM14Label = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TILLabel
        '
        TILLabel.AutoSize = True
        TILLabel.Location = New System.Drawing.Point(9, 12)
        TILLabel.Name = "TILLabel"
        TILLabel.Size = New System.Drawing.Size(87, 13)
        TILLabel.TabIndex = 1
        TILLabel.Text = "Tillage Operation"
        '
        'TNUMLabel
        '
        TNUMLabel.AutoSize = True
        TNUMLabel.Location = New System.Drawing.Point(143, 31)
        TNUMLabel.Name = "TNUMLabel"
        TNUMLabel.Size = New System.Drawing.Size(42, 13)
        TNUMLabel.TabIndex = 74
        TNUMLabel.Text = "TNUM:"
        '
        'COTLLabel
        '
        COTLLabel.AutoSize = True
        COTLLabel.Location = New System.Drawing.Point(147, 57)
        COTLLabel.Name = "COTLLabel"
        COTLLabel.Size = New System.Drawing.Size(38, 13)
        COTLLabel.TabIndex = 75
        COTLLabel.Text = "COTL:"
        '
        'EMXLabel
        '
        EMXLabel.AutoSize = True
        EMXLabel.Location = New System.Drawing.Point(152, 83)
        EMXLabel.Name = "EMXLabel"
        EMXLabel.Size = New System.Drawing.Size(33, 13)
        EMXLabel.TabIndex = 76
        EMXLabel.Text = "EMX:"
        '
        'RRLabel
        '
        RRLabel.AutoSize = True
        RRLabel.Location = New System.Drawing.Point(159, 109)
        RRLabel.Name = "RRLabel"
        RRLabel.Size = New System.Drawing.Size(26, 13)
        RRLabel.TabIndex = 77
        RRLabel.Text = "RR:"
        '
        'TLDLabel
        '
        TLDLabel.AutoSize = True
        TLDLabel.Location = New System.Drawing.Point(154, 135)
        TLDLabel.Name = "TLDLabel"
        TLDLabel.Size = New System.Drawing.Size(31, 13)
        TLDLabel.TabIndex = 78
        TLDLabel.Text = "TLD:"
        '
        'RHTLabel
        '
        RHTLabel.AutoSize = True
        RHTLabel.Location = New System.Drawing.Point(152, 161)
        RHTLabel.Name = "RHTLabel"
        RHTLabel.Size = New System.Drawing.Size(33, 13)
        RHTLabel.TabIndex = 79
        RHTLabel.Text = "RHT:"
        '
        'RINLabel
        '
        RINLabel.AutoSize = True
        RINLabel.Location = New System.Drawing.Point(156, 187)
        RINLabel.Name = "RINLabel"
        RINLabel.Size = New System.Drawing.Size(29, 13)
        RINLabel.TabIndex = 80
        RINLabel.Text = "RIN:"
        '
        'DKHLabel
        '
        DKHLabel.AutoSize = True
        DKHLabel.Location = New System.Drawing.Point(294, 31)
        DKHLabel.Name = "DKHLabel"
        DKHLabel.Size = New System.Drawing.Size(33, 13)
        DKHLabel.TabIndex = 81
        DKHLabel.Text = "DKH:"
        '
        'DKILabel
        '
        DKILabel.AutoSize = True
        DKILabel.Location = New System.Drawing.Point(299, 57)
        DKILabel.Name = "DKILabel"
        DKILabel.Size = New System.Drawing.Size(28, 13)
        DKILabel.TabIndex = 82
        DKILabel.Text = "DKI:"
        '
        'IHCLabel
        '
        IHCLabel.AutoSize = True
        IHCLabel.Location = New System.Drawing.Point(299, 82)
        IHCLabel.Name = "IHCLabel"
        IHCLabel.Size = New System.Drawing.Size(28, 13)
        IHCLabel.TabIndex = 83
        IHCLabel.Text = "IHC:"
        '
        'HELabel
        '
        HELabel.AutoSize = True
        HELabel.Location = New System.Drawing.Point(302, 109)
        HELabel.Name = "HELabel"
        HELabel.Size = New System.Drawing.Size(25, 13)
        HELabel.TabIndex = 84
        HELabel.Text = "HE:"
        '
        'ORHILabel
        '
        ORHILabel.AutoSize = True
        ORHILabel.Location = New System.Drawing.Point(290, 135)
        ORHILabel.Name = "ORHILabel"
        ORHILabel.Size = New System.Drawing.Size(37, 13)
        ORHILabel.TabIndex = 85
        ORHILabel.Text = "ORHI:"
        '
        'SM14Label
        '
        SM14Label.AutoSize = True
        SM14Label.Location = New System.Drawing.Point(289, 161)
        SM14Label.Name = "SM14Label"
        SM14Label.Size = New System.Drawing.Size(38, 13)
        SM14Label.TabIndex = 86
        SM14Label.Text = "SM14:"
        '
        'lstTIL
        '
        Me.lstTIL.FormattingEnabled = True
        Me.lstTIL.Location = New System.Drawing.Point(12, 31)
        Me.lstTIL.Name = "lstTIL"
        Me.lstTIL.Size = New System.Drawing.Size(120, 134)
        Me.lstTIL.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.lstTIL, "List of till operations in the current project database. Selected till operation " & _
                "is active.")
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 173)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(54, 31)
        Me.cmdAdd.TabIndex = 74
        Me.cmdAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add a new till operation based on parameters of selected till operation.")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(72, 173)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(60, 31)
        Me.cmdDelete.TabIndex = 73
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Delete selected till operation.")
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Enabled = False
        Me.cmdDefault.Location = New System.Drawing.Point(457, 142)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(81, 31)
        Me.cmdDefault.TabIndex = 161
        Me.cmdDefault.Text = "Set Default"
        Me.ToolTip1.SetToolTip(Me.cmdDefault, "Set till parametrs back to ALMANAC default values.")
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(457, 104)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(81, 31)
        Me.cmdSave.TabIndex = 160
        Me.cmdSave.Text = "Save Edits"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save pending edits.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(457, 28)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdEdit.TabIndex = 159
        Me.cmdEdit.Text = "Edit Tillage"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Edit parameters of selected till operation.")
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Enabled = False
        Me.cmdCancelEdit.Location = New System.Drawing.Point(457, 66)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancelEdit.TabIndex = 158
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.ToolTip1.SetToolTip(Me.cmdCancelEdit, "Cancel pending edits.")
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(457, 181)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(81, 31)
        Me.cmdCancel.TabIndex = 157
        Me.cmdCancel.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close tillage edit interface.")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtTNUM
        '
        Me.txtTNUM.Enabled = False
        Me.txtTNUM.Location = New System.Drawing.Point(185, 28)
        Me.txtTNUM.Name = "txtTNUM"
        Me.txtTNUM.Size = New System.Drawing.Size(100, 20)
        Me.txtTNUM.TabIndex = 75
        '
        'txtCOTL
        '
        Me.txtCOTL.Location = New System.Drawing.Point(185, 54)
        Me.txtCOTL.Name = "txtCOTL"
        Me.txtCOTL.Size = New System.Drawing.Size(100, 20)
        Me.txtCOTL.TabIndex = 76
        '
        'txtEMX
        '
        Me.txtEMX.Location = New System.Drawing.Point(185, 80)
        Me.txtEMX.Name = "txtEMX"
        Me.txtEMX.Size = New System.Drawing.Size(100, 20)
        Me.txtEMX.TabIndex = 77
        '
        'txtRR
        '
        Me.txtRR.Location = New System.Drawing.Point(185, 106)
        Me.txtRR.Name = "txtRR"
        Me.txtRR.Size = New System.Drawing.Size(100, 20)
        Me.txtRR.TabIndex = 78
        '
        'txtTLD
        '
        Me.txtTLD.Location = New System.Drawing.Point(185, 132)
        Me.txtTLD.Name = "txtTLD"
        Me.txtTLD.Size = New System.Drawing.Size(100, 20)
        Me.txtTLD.TabIndex = 79
        '
        'txtRHT
        '
        Me.txtRHT.Location = New System.Drawing.Point(185, 158)
        Me.txtRHT.Name = "txtRHT"
        Me.txtRHT.Size = New System.Drawing.Size(100, 20)
        Me.txtRHT.TabIndex = 80
        '
        'txtRIN
        '
        Me.txtRIN.Location = New System.Drawing.Point(185, 184)
        Me.txtRIN.Name = "txtRIN"
        Me.txtRIN.Size = New System.Drawing.Size(100, 20)
        Me.txtRIN.TabIndex = 81
        '
        'txtDKH
        '
        Me.txtDKH.Location = New System.Drawing.Point(327, 28)
        Me.txtDKH.Name = "txtDKH"
        Me.txtDKH.Size = New System.Drawing.Size(100, 20)
        Me.txtDKH.TabIndex = 82
        '
        'txtDKI
        '
        Me.txtDKI.Location = New System.Drawing.Point(327, 54)
        Me.txtDKI.Name = "txtDKI"
        Me.txtDKI.Size = New System.Drawing.Size(100, 20)
        Me.txtDKI.TabIndex = 83
        '
        'cboIHC
        '
        Me.cboIHC.FormattingEnabled = True
        Me.cboIHC.Items.AddRange(New Object() {"-2", "-1", "0", "1", "2", "3", "4", "5", "6", "7"})
        Me.cboIHC.Location = New System.Drawing.Point(327, 79)
        Me.cboIHC.Name = "cboIHC"
        Me.cboIHC.Size = New System.Drawing.Size(100, 21)
        Me.cboIHC.TabIndex = 84
        '
        'txtHE
        '
        Me.txtHE.Location = New System.Drawing.Point(327, 106)
        Me.txtHE.Name = "txtHE"
        Me.txtHE.Size = New System.Drawing.Size(100, 20)
        Me.txtHE.TabIndex = 85
        '
        'txtORHI
        '
        Me.txtORHI.Location = New System.Drawing.Point(327, 132)
        Me.txtORHI.Name = "txtORHI"
        Me.txtORHI.Size = New System.Drawing.Size(100, 20)
        Me.txtORHI.TabIndex = 86
        '
        'txtSM14
        '
        Me.txtSM14.Location = New System.Drawing.Point(327, 158)
        Me.txtSM14.Name = "txtSM14"
        Me.txtSM14.Size = New System.Drawing.Size(100, 20)
        Me.txtSM14.TabIndex = 87
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 214)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 156
        Me.Label12.Text = "Parameter Detail"
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 231)
        Me.txtDef.Multiline = True
        Me.txtDef.Name = "txtDef"
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.Size = New System.Drawing.Size(526, 91)
        Me.txtDef.TabIndex = 155
        '
        'chkUpdateMaster
        '
        Me.chkUpdateMaster.AutoSize = True
        Me.chkUpdateMaster.Checked = True
        Me.chkUpdateMaster.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdateMaster.Enabled = False
        Me.chkUpdateMaster.Location = New System.Drawing.Point(430, 213)
        Me.chkUpdateMaster.Name = "chkUpdateMaster"
        Me.chkUpdateMaster.Size = New System.Drawing.Size(114, 17)
        Me.chkUpdateMaster.TabIndex = 162
        Me.chkUpdateMaster.Text = "Update Master DB"
        Me.chkUpdateMaster.UseVisualStyleBackColor = True
        Me.chkUpdateMaster.Visible = False
        '
        'frmTillEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 341)
        Me.Controls.Add(Me.chkUpdateMaster)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lstTIL)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtDef)
        Me.Controls.Add(SM14Label)
        Me.Controls.Add(Me.txtSM14)
        Me.Controls.Add(ORHILabel)
        Me.Controls.Add(Me.txtORHI)
        Me.Controls.Add(HELabel)
        Me.Controls.Add(Me.txtHE)
        Me.Controls.Add(IHCLabel)
        Me.Controls.Add(Me.cboIHC)
        Me.Controls.Add(DKILabel)
        Me.Controls.Add(Me.txtDKI)
        Me.Controls.Add(DKHLabel)
        Me.Controls.Add(Me.txtDKH)
        Me.Controls.Add(RINLabel)
        Me.Controls.Add(Me.txtRIN)
        Me.Controls.Add(RHTLabel)
        Me.Controls.Add(Me.txtRHT)
        Me.Controls.Add(TLDLabel)
        Me.Controls.Add(Me.txtTLD)
        Me.Controls.Add(RRLabel)
        Me.Controls.Add(Me.txtRR)
        Me.Controls.Add(EMXLabel)
        Me.Controls.Add(Me.txtEMX)
        Me.Controls.Add(COTLLabel)
        Me.Controls.Add(Me.txtCOTL)
        Me.Controls.Add(TNUMLabel)
        Me.Controls.Add(Me.txtTNUM)
        Me.Controls.Add(TILLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTillEdit"
        Me.Text = "Edit Tillage Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lstTIL As System.Windows.Forms.ListBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents txtTNUM As System.Windows.Forms.TextBox
    Friend WithEvents txtCOTL As System.Windows.Forms.TextBox
    Friend WithEvents txtEMX As System.Windows.Forms.TextBox
    Friend WithEvents txtRR As System.Windows.Forms.TextBox
    Friend WithEvents txtTLD As System.Windows.Forms.TextBox
    Friend WithEvents txtRHT As System.Windows.Forms.TextBox
    Friend WithEvents txtRIN As System.Windows.Forms.TextBox
    Friend WithEvents txtDKH As System.Windows.Forms.TextBox
    Friend WithEvents txtDKI As System.Windows.Forms.TextBox
    Friend WithEvents cboIHC As System.Windows.Forms.ComboBox
    Friend WithEvents txtHE As System.Windows.Forms.TextBox
    Friend WithEvents txtORHI As System.Windows.Forms.TextBox
    Friend WithEvents txtSM14 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents chkUpdateMaster As System.Windows.Forms.CheckBox
End Class
End Namespace
