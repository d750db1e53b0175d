Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchFile))
        Dim RUN_NAMELabel As System.Windows.Forms.Label
        Dim RUN_IDLabel As System.Windows.Forms.Label
        Me.cmdRun = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdBatchPath = New System.Windows.Forms.Button
        Me.txtBatchPath = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdOutputFolder = New System.Windows.Forms.Button
        Me.txtOutFolder = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.lstRUN_NAME = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtRUN_ID = New System.Windows.Forms.TextBox
        Me.cmdLoadBatchRuns = New System.Windows.Forms.Button
        Me.txtSkip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.strip1 = New System.Windows.Forms.StatusStrip
        Me.stripLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        RUN_NAMELabel = New System.Windows.Forms.Label
        RUN_IDLabel = New System.Windows.Forms.Label
        Me.strip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RUN_NAMELabel
        '
        RUN_NAMELabel.AutoSize = True
        RUN_NAMELabel.Location = New System.Drawing.Point(77, -27)
        RUN_NAMELabel.Name = "RUN_NAMELabel"
        RUN_NAMELabel.Size = New System.Drawing.Size(83, 13)
        RUN_NAMELabel.TabIndex = 197
        RUN_NAMELabel.Text = "Scenario Name:"
        '
        'RUN_IDLabel
        '
        RUN_IDLabel.AutoSize = True
        RUN_IDLabel.Location = New System.Drawing.Point(202, 9)
        RUN_IDLabel.Name = "RUN_IDLabel"
        RUN_IDLabel.Size = New System.Drawing.Size(44, 13)
        RUN_IDLabel.TabIndex = 200
        RUN_IDLabel.Text = "Run ID:"
        '
        'cmdRun
        '
        Me.cmdRun.Enabled = False
        Me.cmdRun.Location = New System.Drawing.Point(209, 255)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(102, 31)
        Me.cmdRun.TabIndex = 2
        Me.cmdRun.Text = "Run Model"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 13)
        Me.Label2.TabIndex = 196
        Me.Label2.Text = "ALMANAC Bacth File Path"
        '
        'cmdBatchPath
        '
        Me.cmdBatchPath.Image = CType(resources.GetObject("cmdBatchPath.Image"), System.Drawing.Image)
        Me.cmdBatchPath.Location = New System.Drawing.Point(287, 149)
        Me.cmdBatchPath.Name = "cmdBatchPath"
        Me.cmdBatchPath.Size = New System.Drawing.Size(24, 24)
        Me.cmdBatchPath.TabIndex = 195
        '
        'txtBatchPath
        '
        Me.txtBatchPath.Location = New System.Drawing.Point(12, 152)
        Me.txtBatchPath.Name = "txtBatchPath"
        Me.txtBatchPath.Size = New System.Drawing.Size(269, 20)
        Me.txtBatchPath.TabIndex = 194
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Batch Output Folder"
        '
        'cmdOutputFolder
        '
        Me.cmdOutputFolder.Image = CType(resources.GetObject("cmdOutputFolder.Image"), System.Drawing.Image)
        Me.cmdOutputFolder.Location = New System.Drawing.Point(287, 188)
        Me.cmdOutputFolder.Name = "cmdOutputFolder"
        Me.cmdOutputFolder.Size = New System.Drawing.Size(24, 24)
        Me.cmdOutputFolder.TabIndex = 192
        '
        'txtOutFolder
        '
        Me.txtOutFolder.Location = New System.Drawing.Point(12, 191)
        Me.txtOutFolder.Name = "txtOutFolder"
        Me.txtOutFolder.Size = New System.Drawing.Size(269, 20)
        Me.txtOutFolder.TabIndex = 191
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(127, 255)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 31)
        Me.cmdCancel.TabIndex = 190
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lstRUN_NAME
        '
        Me.lstRUN_NAME.FormattingEnabled = True
        Me.lstRUN_NAME.Location = New System.Drawing.Point(12, 26)
        Me.lstRUN_NAME.Name = "lstRUN_NAME"
        Me.lstRUN_NAME.Size = New System.Drawing.Size(165, 95)
        Me.lstRUN_NAME.TabIndex = 198
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 13)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "Choose Default Run Parameters"
        '
        'txtRUN_ID
        '
        Me.txtRUN_ID.Location = New System.Drawing.Point(208, 26)
        Me.txtRUN_ID.Name = "txtRUN_ID"
        Me.txtRUN_ID.ReadOnly = True
        Me.txtRUN_ID.Size = New System.Drawing.Size(103, 20)
        Me.txtRUN_ID.TabIndex = 201
        '
        'cmdLoadBatchRuns
        '
        Me.cmdLoadBatchRuns.Enabled = False
        Me.cmdLoadBatchRuns.Location = New System.Drawing.Point(208, 218)
        Me.cmdLoadBatchRuns.Name = "cmdLoadBatchRuns"
        Me.cmdLoadBatchRuns.Size = New System.Drawing.Size(103, 31)
        Me.cmdLoadBatchRuns.TabIndex = 203
        Me.cmdLoadBatchRuns.Text = "Load Batch Runs"
        Me.cmdLoadBatchRuns.UseVisualStyleBackColor = True
        '
        'txtSkip
        '
        Me.txtSkip.Location = New System.Drawing.Point(205, 101)
        Me.txtSkip.Name = "txtSkip"
        Me.txtSkip.Size = New System.Drawing.Size(100, 20)
        Me.txtSkip.TabIndex = 205
        Me.txtSkip.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(202, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "Summary Skip Years"
        '
        'strip1
        '
        Me.strip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stripLabel1})
        Me.strip1.Location = New System.Drawing.Point(0, 296)
        Me.strip1.Name = "strip1"
        Me.strip1.Size = New System.Drawing.Size(326, 22)
        Me.strip1.TabIndex = 206
        Me.strip1.Text = "StatusStrip1"
        '
        'stripLabel1
        '
        Me.stripLabel1.Name = "stripLabel1"
        Me.stripLabel1.Size = New System.Drawing.Size(111, 17)
        Me.stripLabel1.Text = "Loading Batch Run ..."
        '
        'frmBatchFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 318)
        Me.Controls.Add(Me.strip1)
        Me.Controls.Add(Me.txtSkip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdLoadBatchRuns)
        Me.Controls.Add(RUN_IDLabel)
        Me.Controls.Add(Me.txtRUN_ID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(RUN_NAMELabel)
        Me.Controls.Add(Me.lstRUN_NAME)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdBatchPath)
        Me.Controls.Add(Me.txtBatchPath)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdOutputFolder)
        Me.Controls.Add(Me.txtOutFolder)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRun)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBatchFile"
        Me.Text = "Run From Batch File"
        Me.strip1.ResumeLayout(False)
        Me.strip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdBatchPath As System.Windows.Forms.Button
    Friend WithEvents txtBatchPath As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdOutputFolder As System.Windows.Forms.Button
    Friend WithEvents txtOutFolder As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lstRUN_NAME As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRUN_ID As System.Windows.Forms.TextBox
    Friend WithEvents cmdLoadBatchRuns As System.Windows.Forms.Button
    Friend WithEvents txtSkip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents strip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stripLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
End Namespace
