Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewBatchProject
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewBatchProject))
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdProjDatabase = New System.Windows.Forms.Button
        Me.txtProjDatabase = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdProjFolder = New System.Windows.Forms.Button
        Me.txtProjPath = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdBatchPath = New System.Windows.Forms.Button
        Me.txtBatchPath = New System.Windows.Forms.TextBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label4 = New System.Windows.Forms.Label
        Me.lstCrops = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 13)
        Me.Label6.TabIndex = 185
        Me.Label6.Text = "ALMANAC 2011 Database Path"
        '
        'cmdProjDatabase
        '
        Me.cmdProjDatabase.Enabled = False
        Me.cmdProjDatabase.Image = CType(resources.GetObject("cmdProjDatabase.Image"), System.Drawing.Image)
        Me.cmdProjDatabase.Location = New System.Drawing.Point(290, 65)
        Me.cmdProjDatabase.Name = "cmdProjDatabase"
        Me.cmdProjDatabase.Size = New System.Drawing.Size(24, 24)
        Me.cmdProjDatabase.TabIndex = 184
        '
        'txtProjDatabase
        '
        Me.txtProjDatabase.Enabled = False
        Me.txtProjDatabase.Location = New System.Drawing.Point(15, 68)
        Me.txtProjDatabase.Name = "txtProjDatabase"
        Me.txtProjDatabase.Size = New System.Drawing.Size(269, 20)
        Me.txtProjDatabase.TabIndex = 183
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(162, 196)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 31)
        Me.cmdCancel.TabIndex = 182
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Enabled = False
        Me.cmdOK.Location = New System.Drawing.Point(243, 196)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 31)
        Me.cmdOK.TabIndex = 181
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 174
        Me.Label1.Text = "ALMANAC Project Folder"
        '
        'cmdProjFolder
        '
        Me.cmdProjFolder.Image = CType(resources.GetObject("cmdProjFolder.Image"), System.Drawing.Image)
        Me.cmdProjFolder.Location = New System.Drawing.Point(290, 22)
        Me.cmdProjFolder.Name = "cmdProjFolder"
        Me.cmdProjFolder.Size = New System.Drawing.Size(24, 24)
        Me.cmdProjFolder.TabIndex = 173
        '
        'txtProjPath
        '
        Me.txtProjPath.Location = New System.Drawing.Point(15, 25)
        Me.txtProjPath.Name = "txtProjPath"
        Me.txtProjPath.Size = New System.Drawing.Size(269, 20)
        Me.txtProjPath.TabIndex = 172
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 13)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "ALMANAC Bacth File Path"
        '
        'cmdBatchPath
        '
        Me.cmdBatchPath.Enabled = False
        Me.cmdBatchPath.Image = CType(resources.GetObject("cmdBatchPath.Image"), System.Drawing.Image)
        Me.cmdBatchPath.Location = New System.Drawing.Point(290, 109)
        Me.cmdBatchPath.Name = "cmdBatchPath"
        Me.cmdBatchPath.Size = New System.Drawing.Size(24, 24)
        Me.cmdBatchPath.TabIndex = 187
        '
        'txtBatchPath
        '
        Me.txtBatchPath.Enabled = False
        Me.txtBatchPath.Location = New System.Drawing.Point(15, 112)
        Me.txtBatchPath.Name = "txtBatchPath"
        Me.txtBatchPath.Size = New System.Drawing.Size(269, 20)
        Me.txtBatchPath.TabIndex = 186
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 190
        Me.Label4.Text = "Default Crop"
        '
        'lstCrops
        '
        Me.lstCrops.Enabled = False
        Me.lstCrops.FormattingEnabled = True
        Me.lstCrops.Location = New System.Drawing.Point(13, 158)
        Me.lstCrops.Name = "lstCrops"
        Me.lstCrops.Size = New System.Drawing.Size(125, 69)
        Me.lstCrops.TabIndex = 189
        '
        'frmNewBatchProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 239)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstCrops)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdBatchPath)
        Me.Controls.Add(Me.txtBatchPath)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdProjDatabase)
        Me.Controls.Add(Me.txtProjDatabase)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdProjFolder)
        Me.Controls.Add(Me.txtProjPath)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewBatchProject"
        Me.Text = "New ALMANAC Batch Project"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdProjDatabase As System.Windows.Forms.Button
    Friend WithEvents txtProjDatabase As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdProjFolder As System.Windows.Forms.Button
    Friend WithEvents txtProjPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdBatchPath As System.Windows.Forms.Button
    Friend WithEvents txtBatchPath As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lstCrops As System.Windows.Forms.ListBox
End Class
End Namespace
