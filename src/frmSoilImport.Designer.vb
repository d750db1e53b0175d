Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSoilImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSoilImport))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdTabular = New System.Windows.Forms.Button
        Me.txtTabular = New System.Windows.Forms.TextBox
        Me.cmdImportAll = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.stsUnits = New System.Windows.Forms.StatusStrip
        Me.prgMapUnits = New System.Windows.Forms.ToolStripProgressBar
        Me.stlMapUnits = New System.Windows.Forms.ToolStripStatusLabel
        Me.stsUnits.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 158
        Me.Label1.Text = "SSURGO Tabular Folder"
        '
        'cmdTabular
        '
        Me.cmdTabular.Image = CType(resources.GetObject("cmdTabular.Image"), System.Drawing.Image)
        Me.cmdTabular.Location = New System.Drawing.Point(260, 45)
        Me.cmdTabular.Name = "cmdTabular"
        Me.cmdTabular.Size = New System.Drawing.Size(24, 24)
        Me.cmdTabular.TabIndex = 160
        '
        'txtTabular
        '
        Me.txtTabular.Location = New System.Drawing.Point(15, 48)
        Me.txtTabular.Name = "txtTabular"
        Me.txtTabular.Size = New System.Drawing.Size(239, 20)
        Me.txtTabular.TabIndex = 159
        '
        'cmdImportAll
        '
        Me.cmdImportAll.Enabled = False
        Me.cmdImportAll.Location = New System.Drawing.Point(186, 94)
        Me.cmdImportAll.Name = "cmdImportAll"
        Me.cmdImportAll.Size = New System.Drawing.Size(98, 32)
        Me.cmdImportAll.TabIndex = 161
        Me.cmdImportAll.Text = "Import All Soils"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(110, 94)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(70, 32)
        Me.cmdCancel.TabIndex = 162
        Me.cmdCancel.Text = "Cancel"
        '
        'stsUnits
        '
        Me.stsUnits.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.prgMapUnits, Me.stlMapUnits})
        Me.stsUnits.Location = New System.Drawing.Point(0, 145)
        Me.stsUnits.Name = "stsUnits"
        Me.stsUnits.Size = New System.Drawing.Size(329, 22)
        Me.stsUnits.TabIndex = 164
        Me.stsUnits.Text = "StatusStrip1"
        '
        'prgMapUnits
        '
        Me.prgMapUnits.Name = "prgMapUnits"
        Me.prgMapUnits.Size = New System.Drawing.Size(125, 16)
        '
        'stlMapUnits
        '
        Me.stlMapUnits.Name = "stlMapUnits"
        Me.stlMapUnits.Size = New System.Drawing.Size(0, 17)
        '
        'frmSoilImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 167)
        Me.Controls.Add(Me.stsUnits)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdImportAll)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdTabular)
        Me.Controls.Add(Me.txtTabular)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSoilImport"
        Me.Text = "Import Soils"
        Me.stsUnits.ResumeLayout(False)
        Me.stsUnits.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdTabular As System.Windows.Forms.Button
    Friend WithEvents txtTabular As System.Windows.Forms.TextBox
    Friend WithEvents cmdImportAll As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents stsUnits As System.Windows.Forms.StatusStrip
    Friend WithEvents prgMapUnits As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents stlMapUnits As System.Windows.Forms.ToolStripStatusLabel
End Class
End Namespace
