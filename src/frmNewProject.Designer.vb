Namespace Almanac 
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewProject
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewProject))
        Me.txtProjPath = New System.Windows.Forms.TextBox()
        Me.cmdProjFolder = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.cboCounty = New System.Windows.Forms.ComboBox()
        Me.lstCrops = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdProjDatabase = New System.Windows.Forms.Button()
        Me.txtProjDatabase = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'txtProjPath
        '
        Me.txtProjPath.Location = New System.Drawing.Point(5, 27)
        Me.txtProjPath.Name = "txtProjPath"
        Me.txtProjPath.Size = New System.Drawing.Size(269, 20)
        Me.txtProjPath.TabIndex = 0
        '
        'cmdProjFolder
        '
        Me.cmdProjFolder.Image = CType(resources.GetObject("cmdProjFolder.Image"), System.Drawing.Image)
        Me.cmdProjFolder.Location = New System.Drawing.Point(280, 24)
        Me.cmdProjFolder.Name = "cmdProjFolder"
        Me.cmdProjFolder.Size = New System.Drawing.Size(24, 24)
        Me.cmdProjFolder.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.cmdProjFolder, "Browse to a folder to store the new project.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 158
        Me.Label1.Text = "ALMANAC Project Folder"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "State"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 160
        Me.Label3.Text = "County"
        '
        'cboState
        '
        Me.cboState.Enabled = False
        Me.cboState.FormattingEnabled = True
        Me.cboState.Location = New System.Drawing.Point(7, 113)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(145, 21)
        Me.cboState.TabIndex = 161
        Me.ToolTip1.SetToolTip(Me.cboState, "State the field site will be in.")
        '
        'cboCounty
        '
        Me.cboCounty.Enabled = False
        Me.cboCounty.FormattingEnabled = True
        Me.cboCounty.Location = New System.Drawing.Point(8, 161)
        Me.cboCounty.Name = "cboCounty"
        Me.cboCounty.Size = New System.Drawing.Size(144, 21)
        Me.cboCounty.TabIndex = 162
        Me.ToolTip1.SetToolTip(Me.cboCounty, "County the field site will be in.")
        '
        'lstCrops
        '
        Me.lstCrops.Enabled = False
        Me.lstCrops.FormattingEnabled = True
        Me.lstCrops.Location = New System.Drawing.Point(179, 113)
        Me.lstCrops.Name = "lstCrops"
        Me.lstCrops.Size = New System.Drawing.Size(125, 69)
        Me.lstCrops.TabIndex = 163
        Me.ToolTip1.SetToolTip(Me.lstCrops, "Crop/vegetation to model.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(176, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 164
        Me.Label4.Text = "Initial Crop Growing"
        '
        'cmdOK
        '
        Me.cmdOK.Enabled = False
        Me.cmdOK.Location = New System.Drawing.Point(229, 188)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 31)
        Me.cmdOK.TabIndex = 165
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(148, 188)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 31)
        Me.cmdCancel.TabIndex = 166
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdProjDatabase
        '
        Me.cmdProjDatabase.Enabled = False
        Me.cmdProjDatabase.Image = CType(resources.GetObject("cmdProjDatabase.Image"), System.Drawing.Image)
        Me.cmdProjDatabase.Location = New System.Drawing.Point(280, 67)
        Me.cmdProjDatabase.Name = "cmdProjDatabase"
        Me.cmdProjDatabase.Size = New System.Drawing.Size(24, 24)
        Me.cmdProjDatabase.TabIndex = 170
        Me.ToolTip1.SetToolTip(Me.cmdProjDatabase, "Browse to a template ALMANAC database.")
        '
        'txtProjDatabase
        '
        Me.txtProjDatabase.Enabled = False
        Me.txtProjDatabase.Location = New System.Drawing.Point(5, 70)
        Me.txtProjDatabase.Name = "txtProjDatabase"
        Me.txtProjDatabase.Size = New System.Drawing.Size(269, 20)
        Me.txtProjDatabase.TabIndex = 169
        Me.ToolTip1.SetToolTip(Me.txtProjDatabase, "Default database is provided with ALMANAC application.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 13)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "ALMANAC 2011 Database Path"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmNewProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 232)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdProjDatabase)
        Me.Controls.Add(Me.txtProjDatabase)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstCrops)
        Me.Controls.Add(Me.cboCounty)
        Me.Controls.Add(Me.cboState)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdProjFolder)
        Me.Controls.Add(Me.txtProjPath)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewProject"
        Me.Text = "New ALMANAC Project"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtProjPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdProjFolder As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboState As System.Windows.Forms.ComboBox
    Friend WithEvents cboCounty As System.Windows.Forms.ComboBox
    Friend WithEvents lstCrops As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdProjDatabase As System.Windows.Forms.Button
    Friend WithEvents txtProjDatabase As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
