Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelSSURGO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelSSURGO))
        Me.cmdShape = New System.Windows.Forms.Button
        Me.txtShape = New System.Windows.Forms.TextBox
        Me.lblShape = New System.Windows.Forms.Label
        Me.grpLoad = New System.Windows.Forms.GroupBox
        Me.cmdLoadSoil = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdTabular = New System.Windows.Forms.Button
        Me.txtTabular = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.cmdSketch = New System.Windows.Forms.Button
        Me.grpByLoc = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtLon = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLat = New System.Windows.Forms.TextBox
        Me.cmdLatLon = New System.Windows.Forms.Button
        Me.txtSelSym = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSelSOil = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbSoils = New System.Windows.Forms.TabControl
        Me.tpLoad = New System.Windows.Forms.TabPage
        Me.tpLocation = New System.Windows.Forms.TabPage
        Me.tpSoils = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstSoils = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdLoadSelSoil = New System.Windows.Forms.Button
        Me.txtSelSym2 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpLoad.SuspendLayout()
        Me.grpByLoc.SuspendLayout()
        Me.tbSoils.SuspendLayout()
        Me.tpLoad.SuspendLayout()
        Me.tpLocation.SuspendLayout()
        Me.tpSoils.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdShape
        '
        Me.cmdShape.Image = CType(resources.GetObject("cmdShape.Image"), System.Drawing.Image)
        Me.cmdShape.Location = New System.Drawing.Point(254, 36)
        Me.cmdShape.Name = "cmdShape"
        Me.cmdShape.Size = New System.Drawing.Size(24, 24)
        Me.cmdShape.TabIndex = 154
        Me.ToolTip1.SetToolTip(Me.cmdShape, "Browse to location of SSURGO spatial data folder.")
        '
        'txtShape
        '
        Me.txtShape.Location = New System.Drawing.Point(9, 36)
        Me.txtShape.Name = "txtShape"
        Me.txtShape.Size = New System.Drawing.Size(239, 20)
        Me.txtShape.TabIndex = 153
        '
        'lblShape
        '
        Me.lblShape.Location = New System.Drawing.Point(6, 20)
        Me.lblShape.Name = "lblShape"
        Me.lblShape.Size = New System.Drawing.Size(128, 16)
        Me.lblShape.TabIndex = 152
        Me.lblShape.Text = "SSURGO Spatial Folder"
        '
        'grpLoad
        '
        Me.grpLoad.Controls.Add(Me.cmdLoadSoil)
        Me.grpLoad.Controls.Add(Me.Label1)
        Me.grpLoad.Controls.Add(Me.cmdTabular)
        Me.grpLoad.Controls.Add(Me.txtTabular)
        Me.grpLoad.Controls.Add(Me.lblShape)
        Me.grpLoad.Controls.Add(Me.cmdShape)
        Me.grpLoad.Controls.Add(Me.txtShape)
        Me.grpLoad.Location = New System.Drawing.Point(15, 15)
        Me.grpLoad.Name = "grpLoad"
        Me.grpLoad.Size = New System.Drawing.Size(288, 162)
        Me.grpLoad.TabIndex = 155
        Me.grpLoad.TabStop = False
        Me.grpLoad.Text = "SSURGO Dataset"
        '
        'cmdLoadSoil
        '
        Me.cmdLoadSoil.Enabled = False
        Me.cmdLoadSoil.Location = New System.Drawing.Point(159, 111)
        Me.cmdLoadSoil.Name = "cmdLoadSoil"
        Me.cmdLoadSoil.Size = New System.Drawing.Size(119, 40)
        Me.cmdLoadSoil.TabIndex = 158
        Me.cmdLoadSoil.Text = "Load SSURGO Data"
        Me.ToolTip1.SetToolTip(Me.cmdLoadSoil, "Load soils data into ALMANC project database.")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "SSURGO Tabular Folder"
        '
        'cmdTabular
        '
        Me.cmdTabular.Image = CType(resources.GetObject("cmdTabular.Image"), System.Drawing.Image)
        Me.cmdTabular.Location = New System.Drawing.Point(254, 75)
        Me.cmdTabular.Name = "cmdTabular"
        Me.cmdTabular.Size = New System.Drawing.Size(24, 24)
        Me.cmdTabular.TabIndex = 157
        Me.ToolTip1.SetToolTip(Me.cmdTabular, "Browse to location of SSURGO tabular data folder.")
        '
        'txtTabular
        '
        Me.txtTabular.Location = New System.Drawing.Point(9, 78)
        Me.txtTabular.Name = "txtTabular"
        Me.txtTabular.Size = New System.Drawing.Size(239, 20)
        Me.txtTabular.TabIndex = 156
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(237, 224)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(70, 32)
        Me.cmdCancel.TabIndex = 156
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close field/soil selection interface.")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'cmdSketch
        '
        Me.cmdSketch.Location = New System.Drawing.Point(10, 23)
        Me.cmdSketch.Name = "cmdSketch"
        Me.cmdSketch.Size = New System.Drawing.Size(126, 32)
        Me.cmdSketch.TabIndex = 158
        Me.cmdSketch.Text = "Pick Field on Map"
        Me.ToolTip1.SetToolTip(Me.cmdSketch, "Pick field location for ALMANAC run on map. Soil will be selected based on field " & _
                "location.")
        '
        'grpByLoc
        '
        Me.grpByLoc.Controls.Add(Me.Label7)
        Me.grpByLoc.Controls.Add(Me.txtLon)
        Me.grpByLoc.Controls.Add(Me.Label6)
        Me.grpByLoc.Controls.Add(Me.txtLat)
        Me.grpByLoc.Controls.Add(Me.cmdLatLon)
        Me.grpByLoc.Controls.Add(Me.txtSelSym)
        Me.grpByLoc.Controls.Add(Me.Label4)
        Me.grpByLoc.Controls.Add(Me.txtSelSOil)
        Me.grpByLoc.Controls.Add(Me.Label3)
        Me.grpByLoc.Controls.Add(Me.cmdSketch)
        Me.grpByLoc.Enabled = False
        Me.grpByLoc.Location = New System.Drawing.Point(16, 16)
        Me.grpByLoc.Name = "grpByLoc"
        Me.grpByLoc.Size = New System.Drawing.Size(288, 160)
        Me.grpByLoc.TabIndex = 161
        Me.grpByLoc.TabStop = False
        Me.grpByLoc.Text = "Choose Field Location and Soil"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(196, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 167
        Me.Label7.Text = "Longitude"
        '
        'txtLon
        '
        Me.txtLon.Location = New System.Drawing.Point(199, 123)
        Me.txtLon.Name = "txtLon"
        Me.txtLon.ReadOnly = True
        Me.txtLon.Size = New System.Drawing.Size(68, 20)
        Me.txtLon.TabIndex = 166
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "Latitude"
        '
        'txtLat
        '
        Me.txtLat.Location = New System.Drawing.Point(113, 123)
        Me.txtLat.Name = "txtLat"
        Me.txtLat.ReadOnly = True
        Me.txtLat.Size = New System.Drawing.Size(68, 20)
        Me.txtLat.TabIndex = 164
        '
        'cmdLatLon
        '
        Me.cmdLatLon.Location = New System.Drawing.Point(152, 23)
        Me.cmdLatLon.Name = "cmdLatLon"
        Me.cmdLatLon.Size = New System.Drawing.Size(126, 32)
        Me.cmdLatLon.TabIndex = 163
        Me.cmdLatLon.Text = "Pick Field from Lat/Lon"
        Me.ToolTip1.SetToolTip(Me.cmdLatLon, "Pick field location for ALMANAC run by entering lat/lon coordinates. Soil will be" & _
                " selected based on field location.")
        '
        'txtSelSym
        '
        Me.txtSelSym.Location = New System.Drawing.Point(10, 122)
        Me.txtSelSym.Name = "txtSelSym"
        Me.txtSelSym.Size = New System.Drawing.Size(85, 20)
        Me.txtSelSym.TabIndex = 162
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(7, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 17)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = "Field Soil Symbol"
        '
        'txtSelSOil
        '
        Me.txtSelSOil.Location = New System.Drawing.Point(10, 81)
        Me.txtSelSOil.Name = "txtSelSOil"
        Me.txtSelSOil.Size = New System.Drawing.Size(268, 20)
        Me.txtSelSOil.TabIndex = 160
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(7, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 17)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Field Soil Name"
        '
        'tbSoils
        '
        Me.tbSoils.Controls.Add(Me.tpLoad)
        Me.tbSoils.Controls.Add(Me.tpLocation)
        Me.tbSoils.Controls.Add(Me.tpSoils)
        Me.tbSoils.Location = New System.Drawing.Point(0, 2)
        Me.tbSoils.Name = "tbSoils"
        Me.tbSoils.SelectedIndex = 0
        Me.tbSoils.Size = New System.Drawing.Size(326, 216)
        Me.tbSoils.TabIndex = 162
        '
        'tpLoad
        '
        Me.tpLoad.Controls.Add(Me.grpLoad)
        Me.tpLoad.Location = New System.Drawing.Point(4, 22)
        Me.tpLoad.Name = "tpLoad"
        Me.tpLoad.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLoad.Size = New System.Drawing.Size(318, 190)
        Me.tpLoad.TabIndex = 0
        Me.tpLoad.Text = "Load SSURGO Data"
        Me.tpLoad.UseVisualStyleBackColor = True
        '
        'tpLocation
        '
        Me.tpLocation.Controls.Add(Me.grpByLoc)
        Me.tpLocation.Location = New System.Drawing.Point(4, 22)
        Me.tpLocation.Name = "tpLocation"
        Me.tpLocation.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLocation.Size = New System.Drawing.Size(318, 190)
        Me.tpLocation.TabIndex = 1
        Me.tpLocation.Text = "Set Field Location"
        Me.tpLocation.UseVisualStyleBackColor = True
        '
        'tpSoils
        '
        Me.tpSoils.Controls.Add(Me.Label2)
        Me.tpSoils.Controls.Add(Me.lstSoils)
        Me.tpSoils.Controls.Add(Me.Label5)
        Me.tpSoils.Controls.Add(Me.cmdLoadSelSoil)
        Me.tpSoils.Controls.Add(Me.txtSelSym2)
        Me.tpSoils.Location = New System.Drawing.Point(4, 22)
        Me.tpSoils.Name = "tpSoils"
        Me.tpSoils.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSoils.Size = New System.Drawing.Size(318, 190)
        Me.tpSoils.TabIndex = 2
        Me.tpSoils.Text = "Select Soil"
        Me.tpSoils.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 153
        '
        'lstSoils
        '
        Me.lstSoils.FormattingEnabled = True
        Me.lstSoils.Location = New System.Drawing.Point(10, 41)
        Me.lstSoils.Name = "lstSoils"
        Me.lstSoils.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSoils.Size = New System.Drawing.Size(268, 69)
        Me.lstSoils.TabIndex = 154
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(5, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 17)
        Me.Label5.TabIndex = 163
        '
        'cmdLoadSelSoil
        '
        Me.cmdLoadSelSoil.Enabled = False
        Me.cmdLoadSelSoil.Location = New System.Drawing.Point(142, 120)
        Me.cmdLoadSelSoil.Name = "cmdLoadSelSoil"
        Me.cmdLoadSelSoil.Size = New System.Drawing.Size(136, 32)
        Me.cmdLoadSelSoil.TabIndex = 159
        Me.cmdLoadSelSoil.Text = "Change to Selected Soil"
        '
        'txtSelSym2
        '
        Me.txtSelSym2.Location = New System.Drawing.Point(8, 132)
        Me.txtSelSym2.Name = "txtSelSym2"
        Me.txtSelSym2.Size = New System.Drawing.Size(101, 20)
        Me.txtSelSym2.TabIndex = 164
        '
        'frmSelSSURGO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 265)
        Me.Controls.Add(Me.tbSoils)
        Me.Controls.Add(Me.cmdCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelSSURGO"
        Me.Text = "Define Field and Soil"
        Me.grpLoad.ResumeLayout(False)
        Me.grpLoad.PerformLayout()
        Me.grpByLoc.ResumeLayout(False)
        Me.grpByLoc.PerformLayout()
        Me.tbSoils.ResumeLayout(False)
        Me.tpLoad.ResumeLayout(False)
        Me.tpLocation.ResumeLayout(False)
        Me.tpSoils.ResumeLayout(False)
        Me.tpSoils.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdShape As System.Windows.Forms.Button
    Friend WithEvents txtShape As System.Windows.Forms.TextBox
    Friend WithEvents lblShape As System.Windows.Forms.Label
    Friend WithEvents grpLoad As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdTabular As System.Windows.Forms.Button
    Friend WithEvents txtTabular As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdSketch As System.Windows.Forms.Button
    Friend WithEvents cmdLoadSoil As System.Windows.Forms.Button
    Friend WithEvents grpByLoc As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSelSOil As System.Windows.Forms.TextBox
    Friend WithEvents txtSelSym As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbSoils As System.Windows.Forms.TabControl
    Friend WithEvents tpLoad As System.Windows.Forms.TabPage
    Friend WithEvents tpLocation As System.Windows.Forms.TabPage
    Friend WithEvents tpSoils As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstSoils As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdLoadSelSoil As System.Windows.Forms.Button
    Friend WithEvents txtSelSym2 As System.Windows.Forms.TextBox
    Friend WithEvents cmdLatLon As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLat As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLon As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
