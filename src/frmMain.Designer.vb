Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ALMANACSetUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewALMANACProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewBatchProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenALMANACProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutALMANACToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditALMANACToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditALMANACDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CropToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeatherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportSoilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefineFieldSoilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefineWeatherStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditALMANACInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALMANACRunsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagementSchedulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALMANACSimulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunALMANACModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALMANACOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchALMANACRunsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchRunsFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnZoomIN = New System.Windows.Forms.ToolStripButton()
        Me.btnZoomOUt = New System.Windows.Forms.ToolStripButton()
        Me.btnPan = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mapMain = New AxMapWinGIS.AxMap()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.chkLabelCnty = New System.Windows.Forms.CheckBox()
        Me.chkLabelSoil = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.mapMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALMANACSetUpToolStripMenuItem, Me.EditALMANACToolStripMenuItem, Me.ALMANACSimulationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(757, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ALMANACSetUpToolStripMenuItem
        '
        Me.ALMANACSetUpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewALMANACProjectToolStripMenuItem, Me.NewBatchProjectToolStripMenuItem, Me.OpenALMANACProjectToolStripMenuItem, Me.AboutALMANACToolStripMenuItem})
        Me.ALMANACSetUpToolStripMenuItem.Name = "ALMANACSetUpToolStripMenuItem"
        Me.ALMANACSetUpToolStripMenuItem.Size = New System.Drawing.Size(150, 20)
        Me.ALMANACSetUpToolStripMenuItem.Text = "ALMANAC Project Setup"
        '
        'NewALMANACProjectToolStripMenuItem
        '
        Me.NewALMANACProjectToolStripMenuItem.Name = "NewALMANACProjectToolStripMenuItem"
        Me.NewALMANACProjectToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NewALMANACProjectToolStripMenuItem.Text = "New Project ...."
        '
        'NewBatchProjectToolStripMenuItem
        '
        Me.NewBatchProjectToolStripMenuItem.Name = "NewBatchProjectToolStripMenuItem"
        Me.NewBatchProjectToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NewBatchProjectToolStripMenuItem.Text = "New Batch Project ..."
        '
        'OpenALMANACProjectToolStripMenuItem
        '
        Me.OpenALMANACProjectToolStripMenuItem.Name = "OpenALMANACProjectToolStripMenuItem"
        Me.OpenALMANACProjectToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.OpenALMANACProjectToolStripMenuItem.Text = "Open Project ...."
        '
        'AboutALMANACToolStripMenuItem
        '
        Me.AboutALMANACToolStripMenuItem.Name = "AboutALMANACToolStripMenuItem"
        Me.AboutALMANACToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AboutALMANACToolStripMenuItem.Text = "About ALMANAC"
        '
        'EditALMANACToolStripMenuItem
        '
        Me.EditALMANACToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditALMANACDatabaseToolStripMenuItem, Me.DefineFieldSoilToolStripMenuItem, Me.DefineWeatherStationsToolStripMenuItem, Me.EditALMANACInputsToolStripMenuItem})
        Me.EditALMANACToolStripMenuItem.Name = "EditALMANACToolStripMenuItem"
        Me.EditALMANACToolStripMenuItem.Size = New System.Drawing.Size(113, 20)
        Me.EditALMANACToolStripMenuItem.Text = "ALMANAC Inputs"
        '
        'EditALMANACDatabaseToolStripMenuItem
        '
        Me.EditALMANACDatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CropToolStripMenuItem, Me.TillToolStripMenuItem, Me.WeatherToolStripMenuItem, Me.WindToolStripMenuItem, Me.ImportSoilsToolStripMenuItem})
        Me.EditALMANACDatabaseToolStripMenuItem.Enabled = False
        Me.EditALMANACDatabaseToolStripMenuItem.Name = "EditALMANACDatabaseToolStripMenuItem"
        Me.EditALMANACDatabaseToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.EditALMANACDatabaseToolStripMenuItem.Text = "Edit ALMANAC Databases"
        '
        'CropToolStripMenuItem
        '
        Me.CropToolStripMenuItem.Name = "CropToolStripMenuItem"
        Me.CropToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.CropToolStripMenuItem.Text = "Crop"
        '
        'TillToolStripMenuItem
        '
        Me.TillToolStripMenuItem.Name = "TillToolStripMenuItem"
        Me.TillToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.TillToolStripMenuItem.Text = "Till"
        '
        'WeatherToolStripMenuItem
        '
        Me.WeatherToolStripMenuItem.Name = "WeatherToolStripMenuItem"
        Me.WeatherToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.WeatherToolStripMenuItem.Text = "Weather"
        '
        'WindToolStripMenuItem
        '
        Me.WindToolStripMenuItem.Name = "WindToolStripMenuItem"
        Me.WindToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.WindToolStripMenuItem.Text = "Wind"
        '
        'ImportSoilsToolStripMenuItem
        '
        Me.ImportSoilsToolStripMenuItem.Name = "ImportSoilsToolStripMenuItem"
        Me.ImportSoilsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ImportSoilsToolStripMenuItem.Text = "Import Soils"
        '
        'DefineFieldSoilToolStripMenuItem
        '
        Me.DefineFieldSoilToolStripMenuItem.Enabled = False
        Me.DefineFieldSoilToolStripMenuItem.Name = "DefineFieldSoilToolStripMenuItem"
        Me.DefineFieldSoilToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DefineFieldSoilToolStripMenuItem.Text = "Define Field Soil"
        '
        'DefineWeatherStationsToolStripMenuItem
        '
        Me.DefineWeatherStationsToolStripMenuItem.Enabled = False
        Me.DefineWeatherStationsToolStripMenuItem.Name = "DefineWeatherStationsToolStripMenuItem"
        Me.DefineWeatherStationsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DefineWeatherStationsToolStripMenuItem.Text = "Define Weather Stations"
        '
        'EditALMANACInputsToolStripMenuItem
        '
        Me.EditALMANACInputsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALMANACRunsToolStripMenuItem, Me.ManagementSchedulesToolStripMenuItem})
        Me.EditALMANACInputsToolStripMenuItem.Enabled = False
        Me.EditALMANACInputsToolStripMenuItem.Name = "EditALMANACInputsToolStripMenuItem"
        Me.EditALMANACInputsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.EditALMANACInputsToolStripMenuItem.Text = "Edit ALMANAC Inputs"
        '
        'ALMANACRunsToolStripMenuItem
        '
        Me.ALMANACRunsToolStripMenuItem.Name = "ALMANACRunsToolStripMenuItem"
        Me.ALMANACRunsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ALMANACRunsToolStripMenuItem.Text = "Scenario Definition"
        '
        'ManagementSchedulesToolStripMenuItem
        '
        Me.ManagementSchedulesToolStripMenuItem.Name = "ManagementSchedulesToolStripMenuItem"
        Me.ManagementSchedulesToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ManagementSchedulesToolStripMenuItem.Text = "Management Schedules"
        '
        'ALMANACSimulationToolStripMenuItem
        '
        Me.ALMANACSimulationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunALMANACModelToolStripMenuItem, Me.ALMANACOutputToolStripMenuItem, Me.BatchALMANACRunsToolStripMenuItem, Me.BatchRunsFromFileToolStripMenuItem})
        Me.ALMANACSimulationToolStripMenuItem.Name = "ALMANACSimulationToolStripMenuItem"
        Me.ALMANACSimulationToolStripMenuItem.Size = New System.Drawing.Size(137, 20)
        Me.ALMANACSimulationToolStripMenuItem.Text = "ALMANAC Simulation"
        '
        'RunALMANACModelToolStripMenuItem
        '
        Me.RunALMANACModelToolStripMenuItem.Enabled = False
        Me.RunALMANACModelToolStripMenuItem.Name = "RunALMANACModelToolStripMenuItem"
        Me.RunALMANACModelToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.RunALMANACModelToolStripMenuItem.Text = "Run ALMANAC Model"
        '
        'ALMANACOutputToolStripMenuItem
        '
        Me.ALMANACOutputToolStripMenuItem.Enabled = False
        Me.ALMANACOutputToolStripMenuItem.Name = "ALMANACOutputToolStripMenuItem"
        Me.ALMANACOutputToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ALMANACOutputToolStripMenuItem.Text = "ALMANAC Output"
        '
        'BatchALMANACRunsToolStripMenuItem
        '
        Me.BatchALMANACRunsToolStripMenuItem.Enabled = False
        Me.BatchALMANACRunsToolStripMenuItem.Name = "BatchALMANACRunsToolStripMenuItem"
        Me.BatchALMANACRunsToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BatchALMANACRunsToolStripMenuItem.Text = "Batch Runs From Database"
        '
        'BatchRunsFromFileToolStripMenuItem
        '
        Me.BatchRunsFromFileToolStripMenuItem.Enabled = False
        Me.BatchRunsFromFileToolStripMenuItem.Name = "BatchRunsFromFileToolStripMenuItem"
        Me.BatchRunsFromFileToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BatchRunsFromFileToolStripMenuItem.Text = "Batch Runs From File"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnZoomIN, Me.btnZoomOUt, Me.btnPan})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(67, 66)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnZoomIN
        '
        Me.btnZoomIN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnZoomIN.Image = CType(resources.GetObject("btnZoomIN.Image"), System.Drawing.Image)
        Me.btnZoomIN.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnZoomIN.Name = "btnZoomIN"
        Me.btnZoomIN.Size = New System.Drawing.Size(56, 19)
        Me.btnZoomIN.Text = "Zoom In"
        '
        'btnZoomOUt
        '
        Me.btnZoomOUt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnZoomOUt.Image = CType(resources.GetObject("btnZoomOUt.Image"), System.Drawing.Image)
        Me.btnZoomOUt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnZoomOUt.Name = "btnZoomOUt"
        Me.btnZoomOUt.Size = New System.Drawing.Size(66, 19)
        Me.btnZoomOUt.Text = "Zoom Out"
        '
        'btnPan
        '
        Me.btnPan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPan.Image = CType(resources.GetObject("btnPan.Image"), System.Drawing.Image)
        Me.btnPan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPan.Name = "btnPan"
        Me.btnPan.Size = New System.Drawing.Size(31, 19)
        Me.btnPan.Text = "Pan"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mapMain)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(637, 576)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'mapMain
        '
        Me.mapMain.Enabled = True
        Me.mapMain.Location = New System.Drawing.Point(6, 16)
        Me.mapMain.Name = "mapMain"
        Me.mapMain.OcxState = CType(resources.GetObject("mapMain.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mapMain.Size = New System.Drawing.Size(625, 552)
        Me.mapMain.TabIndex = 0
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(678, 578)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'chkLabelCnty
        '
        Me.chkLabelCnty.AutoSize = True
        Me.chkLabelCnty.Location = New System.Drawing.Point(3, 97)
        Me.chkLabelCnty.Name = "chkLabelCnty"
        Me.chkLabelCnty.Size = New System.Drawing.Size(96, 17)
        Me.chkLabelCnty.TabIndex = 7
        Me.chkLabelCnty.Text = "Label Counties"
        Me.chkLabelCnty.UseVisualStyleBackColor = True
        '
        'chkLabelSoil
        '
        Me.chkLabelSoil.AutoSize = True
        Me.chkLabelSoil.Location = New System.Drawing.Point(3, 120)
        Me.chkLabelSoil.Name = "chkLabelSoil"
        Me.chkLabelSoil.Size = New System.Drawing.Size(77, 17)
        Me.chkLabelSoil.TabIndex = 8
        Me.chkLabelSoil.Text = "Label Soils"
        Me.chkLabelSoil.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ToolStrip1)
        Me.GroupBox2.Controls.Add(Me.chkLabelSoil)
        Me.GroupBox2.Controls.Add(Me.chkLabelCnty)
        Me.GroupBox2.Location = New System.Drawing.Point(651, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(102, 244)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Map Control"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 605)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "ALMANAC"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.mapMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EditALMANACToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALMANACSimulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditALMANACDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefineWeatherStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditALMANACInputsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunALMANACModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnZoomIN As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnZoomOUt As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPan As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents ALMANACSetUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewALMANACProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenALMANACProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutALMANACToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefineFieldSoilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALMANACOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManagementSchedulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALMANACRunsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CropToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeatherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkLabelCnty As System.Windows.Forms.CheckBox
    Friend WithEvents chkLabelSoil As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ImportSoilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchALMANACRunsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchRunsFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewBatchProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mapMain As AxMapWinGIS.AxMap
End Class
End Namespace
