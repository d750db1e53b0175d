Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlncOutput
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstRuns = New System.Windows.Forms.ListBox()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.dgYears = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgStats = New System.Windows.Forms.DataGridView()
        Me.cmdExit = New System.Windows.Forms.Button()
        CType(Me.dgYears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgStats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ALMANAC Runs"
        '
        'lstRuns
        '
        Me.lstRuns.FormattingEnabled = True
        Me.lstRuns.Location = New System.Drawing.Point(15, 25)
        Me.lstRuns.Name = "lstRuns"
        Me.lstRuns.Size = New System.Drawing.Size(180, 264)
        Me.lstRuns.TabIndex = 1
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Location = New System.Drawing.Point(205, 9)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(100, 13)
        Me.lblFile.TabIndex = 2
        Me.lblFile.Text = "Yearly results"
        '
        'dgYears
        '
        Me.dgYears.AllowUserToAddRows = False
        Me.dgYears.AllowUserToDeleteRows = False
        Me.dgYears.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgYears.Location = New System.Drawing.Point(208, 25)
        Me.dgYears.Name = "dgYears"
        Me.dgYears.ReadOnly = True
        Me.dgYears.Size = New System.Drawing.Size(560, 180)
        Me.dgYears.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(205, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Mean and standard deviation"
        '
        'dgStats
        '
        Me.dgStats.AllowUserToAddRows = False
        Me.dgStats.AllowUserToDeleteRows = False
        Me.dgStats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgStats.Location = New System.Drawing.Point(208, 229)
        Me.dgStats.Name = "dgStats"
        Me.dgStats.ReadOnly = True
        Me.dgStats.Size = New System.Drawing.Size(560, 60)
        Me.dgStats.TabIndex = 5
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(693, 297)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 31)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'frmAlncOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 340)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstRuns)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.dgYears)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgStats)
        Me.Controls.Add(Me.cmdExit)
        Me.Name = "frmAlncOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ALMANAC Output"
        CType(Me.dgYears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgStats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstRuns As System.Windows.Forms.ListBox
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents dgYears As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgStats As System.Windows.Forms.DataGridView
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
End Namespace
