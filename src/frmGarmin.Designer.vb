<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGarmin
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProximitySettings As System.Windows.Forms.GroupBox
    Friend WithEvents lblOverSpeed As System.Windows.Forms.Label
    Friend WithEvents lblApproach As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents GatsoGroup As System.Windows.Forms.GroupBox
    Friend WithEvents lblGatso20 As System.Windows.Forms.Label
    Friend WithEvents lblGatsoVar As System.Windows.Forms.Label
    Friend WithEvents lblGatso70 As System.Windows.Forms.Label
    Friend WithEvents lblGatso60 As System.Windows.Forms.Label
    Friend WithEvents lblGatso50 As System.Windows.Forms.Label
    Friend WithEvents lblGatso40 As System.Windows.Forms.Label
    Friend WithEvents lblGatso30 As System.Windows.Forms.Label
    Friend WithEvents txtGatsoApp201 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoAppVar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoApp701 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoApp601 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoApp501 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoApp401 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoApp301 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOverVar As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver70 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver60 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver50 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver40 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver30 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoOver20 As System.Windows.Forms.TextBox
    Friend WithEvents txtGatsoVarDefault1 As System.Windows.Forms.TextBox
    Friend WithEvents SpecsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents txtSpecsOver70 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOver60 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOver50 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOver40 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOver30 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOver20 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp701 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp601 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp501 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp401 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp301 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsApp201 As System.Windows.Forms.TextBox
    Friend WithEvents lblSpecs70 As System.Windows.Forms.Label
    Friend WithEvents lblSpecs60 As System.Windows.Forms.Label
    Friend WithEvents lblSpecs50 As System.Windows.Forms.Label
    Friend WithEvents lblSpecs40 As System.Windows.Forms.Label
    Friend WithEvents lblSpecs30 As System.Windows.Forms.Label
    Friend WithEvents lblSpecs20 As System.Windows.Forms.Label
    Friend WithEvents MobileGroup As System.Windows.Forms.GroupBox
    Friend WithEvents txtMobileVarDefault1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOverVar As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver70 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver60 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver50 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver40 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver30 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileOver20 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileAppVar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp701 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp601 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp501 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp401 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp301 As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileApp201 As System.Windows.Forms.TextBox
    Friend WithEvents lblMobileVar As System.Windows.Forms.Label
    Friend WithEvents lblMobile70 As System.Windows.Forms.Label
    Friend WithEvents lblMobile60 As System.Windows.Forms.Label
    Friend WithEvents lblMobile50 As System.Windows.Forms.Label
    Friend WithEvents lblMobile40 As System.Windows.Forms.Label
    Friend WithEvents lblMobile30 As System.Windows.Forms.Label
    Friend WithEvents lblMobile20 As System.Windows.Forms.Label
    Friend WithEvents RedLightGroup As System.Windows.Forms.GroupBox
    Friend WithEvents txtRedlightDefault1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRedLightOver As System.Windows.Forms.TextBox
    Friend WithEvents txtRedLightApp1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRedLightSpeed As System.Windows.Forms.Label
    Friend WithEvents ProcessingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProcess As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainCameraBox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox As System.Windows.Forms.ListBox
    Friend WithEvents AudioBox As System.Windows.Forms.ListBox
    Friend WithEvents CamerasProcessed As System.Windows.Forms.GroupBox
    Friend WithEvents RedLightProcessed As System.Windows.Forms.Label
    Friend WithEvents PMobileProcessed As System.Windows.Forms.Label
    Friend WithEvents MobileProcessed As System.Windows.Forms.Label
    Friend WithEvents Specsprocessed As System.Windows.Forms.Label
    Friend WithEvents GatsoProcessed As System.Windows.Forms.Label
    Friend WithEvents chkPMobile As System.Windows.Forms.CheckBox
    Friend WithEvents chkMobile As System.Windows.Forms.CheckBox
    Friend WithEvents chkRedLight As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpecs As System.Windows.Forms.CheckBox
    Friend WithEvents chkGatso As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusZip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusCSV As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusDefaults As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusDuplicates As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DistanceCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessingStatus As System.Windows.Forms.GroupBox
    Friend WithEvents ProcessStatus As System.Windows.Forms.ListBox
    Friend WithEvents NewCameras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents AllowDuplicates As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PGPSWDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUnZipAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSVSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLoadSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSaveSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetWorkingDirectory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResetDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkUnknown As System.Windows.Forms.CheckBox
    Friend WithEvents txtSpecsVarDefault1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsOverVar As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecsAppVar1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSpecsVar As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalGPX As System.Windows.Forms.Label
    Friend WithEvents TotalGPXWritten As System.Windows.Forms.Label
    Friend WithEvents lblWritten As System.Windows.Forms.Label
    Friend WithEvents TotalWritten As System.Windows.Forms.Label
    Friend WithEvents lblRead As System.Windows.Forms.Label
    Friend WithEvents TotalProcessed As System.Windows.Forms.Label
    Friend WithEvents AdjRemoved As System.Windows.Forms.Label
    Friend WithEvents lblAdjRem As System.Windows.Forms.Label
    Friend WithEvents lblProcessedDate As System.Windows.Forms.Label
    Friend WithEvents lblFileDate As System.Windows.Forms.Label
    Friend WithEvents lblUnverified As System.Windows.Forms.Label
    Friend WithEvents lblAdjacent As System.Windows.Forms.Label
    Friend WithEvents lblProcessedTime As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuUnZipCamera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUnZipImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUnZipAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExtractCSVImages As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtractCSVAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
