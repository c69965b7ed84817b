Partial Class frmGarmin
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGarmin))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblProcessedTime = New System.Windows.Forms.Label()
        Me.AdjRemoved = New System.Windows.Forms.Label()
        Me.lblAdjRem = New System.Windows.Forms.Label()
        Me.lblProcessedDate = New System.Windows.Forms.Label()
        Me.lblFileDate = New System.Windows.Forms.Label()
        Me.TotalGPX = New System.Windows.Forms.Label()
        Me.TotalGPXWritten = New System.Windows.Forms.Label()
        Me.lblWritten = New System.Windows.Forms.Label()
        Me.TotalWritten = New System.Windows.Forms.Label()
        Me.lblRead = New System.Windows.Forms.Label()
        Me.TotalProcessed = New System.Windows.Forms.Label()
        Me.ProcessingStatus = New System.Windows.Forms.GroupBox()
        Me.ProcessStatus = New System.Windows.Forms.ListBox()
        Me.CamerasProcessed = New System.Windows.Forms.GroupBox()
        Me.lblUnverified = New System.Windows.Forms.Label()
        Me.lblAdjacent = New System.Windows.Forms.Label()
        Me.chkUnknown = New System.Windows.Forms.CheckBox()
        Me.AllowDuplicates = New System.Windows.Forms.CheckBox()
        Me.chkPMobile = New System.Windows.Forms.CheckBox()
        Me.chkMobile = New System.Windows.Forms.CheckBox()
        Me.chkRedLight = New System.Windows.Forms.CheckBox()
        Me.chkSpecs = New System.Windows.Forms.CheckBox()
        Me.chkGatso = New System.Windows.Forms.CheckBox()
        Me.RedLightProcessed = New System.Windows.Forms.Label()
        Me.PMobileProcessed = New System.Windows.Forms.Label()
        Me.MobileProcessed = New System.Windows.Forms.Label()
        Me.Specsprocessed = New System.Windows.Forms.Label()
        Me.GatsoProcessed = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.ListBox()
        Me.AudioBox = New System.Windows.Forms.ListBox()
        Me.MainCameraBox = New System.Windows.Forms.ListBox()
        Me.ProcessingGroup = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GatsoGroup = New System.Windows.Forms.GroupBox()
        Me.txtGatsoVarDefault1 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOverVar = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver70 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver60 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver50 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver40 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver30 = New System.Windows.Forms.TextBox()
        Me.txtGatsoOver20 = New System.Windows.Forms.TextBox()
        Me.txtGatsoAppVar1 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp701 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp601 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp501 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp401 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp301 = New System.Windows.Forms.TextBox()
        Me.txtGatsoApp201 = New System.Windows.Forms.TextBox()
        Me.lblGatsoVar = New System.Windows.Forms.Label()
        Me.lblGatso70 = New System.Windows.Forms.Label()
        Me.lblGatso60 = New System.Windows.Forms.Label()
        Me.lblGatso50 = New System.Windows.Forms.Label()
        Me.lblGatso40 = New System.Windows.Forms.Label()
        Me.lblGatso30 = New System.Windows.Forms.Label()
        Me.lblGatso20 = New System.Windows.Forms.Label()
        Me.ProximitySettings = New System.Windows.Forms.GroupBox()
        Me.RedLightGroup = New System.Windows.Forms.GroupBox()
        Me.txtRedlightDefault1 = New System.Windows.Forms.TextBox()
        Me.txtRedLightOver = New System.Windows.Forms.TextBox()
        Me.txtRedLightApp1 = New System.Windows.Forms.TextBox()
        Me.lblRedLightSpeed = New System.Windows.Forms.Label()
        Me.MobileGroup = New System.Windows.Forms.GroupBox()
        Me.txtMobileVarDefault1 = New System.Windows.Forms.TextBox()
        Me.txtMobileOverVar = New System.Windows.Forms.TextBox()
        Me.txtMobileOver70 = New System.Windows.Forms.TextBox()
        Me.txtMobileOver60 = New System.Windows.Forms.TextBox()
        Me.txtMobileOver50 = New System.Windows.Forms.TextBox()
        Me.txtMobileOver40 = New System.Windows.Forms.TextBox()
        Me.txtMobileOver30 = New System.Windows.Forms.TextBox()
        Me.txtMobileOver20 = New System.Windows.Forms.TextBox()
        Me.txtMobileAppVar1 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp701 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp601 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp501 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp401 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp301 = New System.Windows.Forms.TextBox()
        Me.txtMobileApp201 = New System.Windows.Forms.TextBox()
        Me.lblMobileVar = New System.Windows.Forms.Label()
        Me.lblMobile70 = New System.Windows.Forms.Label()
        Me.lblMobile60 = New System.Windows.Forms.Label()
        Me.lblMobile50 = New System.Windows.Forms.Label()
        Me.lblMobile40 = New System.Windows.Forms.Label()
        Me.lblMobile30 = New System.Windows.Forms.Label()
        Me.lblMobile20 = New System.Windows.Forms.Label()
        Me.SpecsGroup = New System.Windows.Forms.GroupBox()
        Me.txtSpecsVarDefault1 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOverVar = New System.Windows.Forms.TextBox()
        Me.txtSpecsAppVar1 = New System.Windows.Forms.TextBox()
        Me.lblSpecsVar = New System.Windows.Forms.Label()
        Me.txtSpecsOver70 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOver60 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOver50 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOver40 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOver30 = New System.Windows.Forms.TextBox()
        Me.txtSpecsOver20 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp701 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp601 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp501 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp401 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp301 = New System.Windows.Forms.TextBox()
        Me.txtSpecsApp201 = New System.Windows.Forms.TextBox()
        Me.lblSpecs70 = New System.Windows.Forms.Label()
        Me.lblSpecs60 = New System.Windows.Forms.Label()
        Me.lblSpecs50 = New System.Windows.Forms.Label()
        Me.lblSpecs40 = New System.Windows.Forms.Label()
        Me.lblSpecs30 = New System.Windows.Forms.Label()
        Me.lblSpecs20 = New System.Windows.Forms.Label()
        Me.lblOverSpeed = New System.Windows.Forms.Label()
        Me.lblApproach = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PGPSWDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWebsite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuUnZipCamera = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuUnZipImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuUnZipAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuUnZipAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuProcess = New System.Windows.Forms.ToolStripMenuItem()
        Me.DistanceCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCameras = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSVSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetWorkingDirectory = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExtractCSVImages = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtractCSVAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSaveSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLoadSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuResetDefaults = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusDefaults = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusZip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusCSV = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusDuplicates = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ProcessingStatus.SuspendLayout()
        Me.CamerasProcessed.SuspendLayout()
        Me.ProcessingGroup.SuspendLayout()
        Me.GatsoGroup.SuspendLayout()
        Me.ProximitySettings.SuspendLayout()
        Me.RedLightGroup.SuspendLayout()
        Me.MobileGroup.SuspendLayout()
        Me.SpecsGroup.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ProcessingStatus)
        Me.GroupBox1.Controls.Add(Me.CamerasProcessed)
        Me.GroupBox1.Controls.Add(Me.PictureBox)
        Me.GroupBox1.Controls.Add(Me.AudioBox)
        Me.GroupBox1.Controls.Add(Me.MainCameraBox)
        Me.GroupBox1.Controls.Add(Me.ProcessingGroup)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(630, 640)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Working Directory"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblProcessedTime)
        Me.GroupBox2.Controls.Add(Me.AdjRemoved)
        Me.GroupBox2.Controls.Add(Me.lblAdjRem)
        Me.GroupBox2.Controls.Add(Me.lblProcessedDate)
        Me.GroupBox2.Controls.Add(Me.lblFileDate)
        Me.GroupBox2.Controls.Add(Me.TotalGPX)
        Me.GroupBox2.Controls.Add(Me.TotalGPXWritten)
        Me.GroupBox2.Controls.Add(Me.lblWritten)
        Me.GroupBox2.Controls.Add(Me.TotalWritten)
        Me.GroupBox2.Controls.Add(Me.lblRead)
        Me.GroupBox2.Controls.Add(Me.TotalProcessed)
        Me.GroupBox2.Location = New System.Drawing.Point(175, 395)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(191, 185)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Totals"
        '
        'lblProcessedTime
        '
        Me.lblProcessedTime.BackColor = System.Drawing.Color.LightBlue
        Me.lblProcessedTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProcessedTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "lblProcessedTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblProcessedTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessedTime.Location = New System.Drawing.Point(88, 146)
        Me.lblProcessedTime.MinimumSize = New System.Drawing.Size(65, 18)
        Me.lblProcessedTime.Name = "lblProcessedTime"
        Me.lblProcessedTime.Size = New System.Drawing.Size(97, 19)
        Me.lblProcessedTime.TabIndex = 69
        Me.lblProcessedTime.Text = My.MySettings.Default.lblProcessedTime
        Me.lblProcessedTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdjRemoved
        '
        Me.AdjRemoved.BackColor = System.Drawing.Color.LightBlue
        Me.AdjRemoved.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AdjRemoved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjRemoved.Location = New System.Drawing.Point(120, 67)
        Me.AdjRemoved.MinimumSize = New System.Drawing.Size(65, 18)
        Me.AdjRemoved.Name = "AdjRemoved"
        Me.AdjRemoved.Size = New System.Drawing.Size(65, 19)
        Me.AdjRemoved.TabIndex = 68
        Me.AdjRemoved.Text = "0"
        Me.AdjRemoved.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjRem
        '
        Me.lblAdjRem.AutoSize = True
        Me.lblAdjRem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjRem.Location = New System.Drawing.Point(3, 67)
        Me.lblAdjRem.MinimumSize = New System.Drawing.Size(50, 17)
        Me.lblAdjRem.Name = "lblAdjRem"
        Me.lblAdjRem.Size = New System.Drawing.Size(98, 17)
        Me.lblAdjRem.TabIndex = 67
        Me.lblAdjRem.Text = "Adjacent Removed"
        Me.lblAdjRem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessedDate
        '
        Me.lblProcessedDate.BackColor = System.Drawing.Color.LightBlue
        Me.lblProcessedDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProcessedDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "lblProcessedDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblProcessedDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessedDate.Location = New System.Drawing.Point(88, 127)
        Me.lblProcessedDate.MinimumSize = New System.Drawing.Size(65, 18)
        Me.lblProcessedDate.Name = "lblProcessedDate"
        Me.lblProcessedDate.Size = New System.Drawing.Size(97, 19)
        Me.lblProcessedDate.TabIndex = 66
        Me.lblProcessedDate.Text = My.MySettings.Default.lblProcessedDate
        Me.lblProcessedDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileDate
        '
        Me.lblFileDate.AutoSize = True
        Me.lblFileDate.Location = New System.Drawing.Point(2, 137)
        Me.lblFileDate.Name = "lblFileDate"
        Me.lblFileDate.Size = New System.Drawing.Size(80, 13)
        Me.lblFileDate.TabIndex = 65
        Me.lblFileDate.Text = "Last Processed"
        '
        'TotalGPX
        '
        Me.TotalGPX.AutoSize = True
        Me.TotalGPX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalGPX.Location = New System.Drawing.Point(3, 87)
        Me.TotalGPX.MinimumSize = New System.Drawing.Size(57, 17)
        Me.TotalGPX.Name = "TotalGPX"
        Me.TotalGPX.Size = New System.Drawing.Size(96, 17)
        Me.TotalGPX.TabIndex = 64
        Me.TotalGPX.Text = "Total GPI Cameras"
        Me.TotalGPX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalGPXWritten
        '
        Me.TotalGPXWritten.BackColor = System.Drawing.Color.LightBlue
        Me.TotalGPXWritten.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalGPXWritten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalGPXWritten.Location = New System.Drawing.Point(120, 87)
        Me.TotalGPXWritten.MinimumSize = New System.Drawing.Size(65, 18)
        Me.TotalGPXWritten.Name = "TotalGPXWritten"
        Me.TotalGPXWritten.Size = New System.Drawing.Size(65, 19)
        Me.TotalGPXWritten.TabIndex = 63
        Me.TotalGPXWritten.Text = "0"
        Me.TotalGPXWritten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWritten
        '
        Me.lblWritten.AutoSize = True
        Me.lblWritten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWritten.Location = New System.Drawing.Point(3, 47)
        Me.lblWritten.MinimumSize = New System.Drawing.Size(57, 17)
        Me.lblWritten.Name = "lblWritten"
        Me.lblWritten.Size = New System.Drawing.Size(112, 17)
        Me.lblWritten.TabIndex = 62
        Me.lblWritten.Text = "Total Cameras Written"
        Me.lblWritten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalWritten
        '
        Me.TotalWritten.BackColor = System.Drawing.Color.LightBlue
        Me.TotalWritten.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalWritten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWritten.Location = New System.Drawing.Point(120, 47)
        Me.TotalWritten.MinimumSize = New System.Drawing.Size(65, 17)
        Me.TotalWritten.Name = "TotalWritten"
        Me.TotalWritten.Size = New System.Drawing.Size(65, 19)
        Me.TotalWritten.TabIndex = 61
        Me.TotalWritten.Text = "0"
        Me.TotalWritten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRead
        '
        Me.lblRead.AutoSize = True
        Me.lblRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRead.Location = New System.Drawing.Point(3, 27)
        Me.lblRead.MinimumSize = New System.Drawing.Size(50, 17)
        Me.lblRead.Name = "lblRead"
        Me.lblRead.Size = New System.Drawing.Size(104, 17)
        Me.lblRead.TabIndex = 60
        Me.lblRead.Text = "Total Cameras Read"
        Me.lblRead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalProcessed
        '
        Me.TotalProcessed.BackColor = System.Drawing.Color.LightBlue
        Me.TotalProcessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalProcessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalProcessed.Location = New System.Drawing.Point(120, 27)
        Me.TotalProcessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.TotalProcessed.Name = "TotalProcessed"
        Me.TotalProcessed.Size = New System.Drawing.Size(65, 19)
        Me.TotalProcessed.TabIndex = 59
        Me.TotalProcessed.Text = "0"
        Me.TotalProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProcessingStatus
        '
        Me.ProcessingStatus.Controls.Add(Me.ProcessStatus)
        Me.ProcessingStatus.Location = New System.Drawing.Point(372, 395)
        Me.ProcessingStatus.Name = "ProcessingStatus"
        Me.ProcessingStatus.Size = New System.Drawing.Size(253, 185)
        Me.ProcessingStatus.TabIndex = 12
        Me.ProcessingStatus.TabStop = False
        Me.ProcessingStatus.Text = "Processing Status"
        '
        'ProcessStatus
        '
        Me.ProcessStatus.BackColor = System.Drawing.Color.LightBlue
        Me.ProcessStatus.FormattingEnabled = True
        Me.ProcessStatus.Location = New System.Drawing.Point(6, 21)
        Me.ProcessStatus.Name = "ProcessStatus"
        Me.ProcessStatus.Size = New System.Drawing.Size(240, 160)
        Me.ProcessStatus.TabIndex = 0
        '
        'CamerasProcessed
        '
        Me.CamerasProcessed.Controls.Add(Me.lblUnverified)
        Me.CamerasProcessed.Controls.Add(Me.lblAdjacent)
        Me.CamerasProcessed.Controls.Add(Me.chkUnknown)
        Me.CamerasProcessed.Controls.Add(Me.AllowDuplicates)
        Me.CamerasProcessed.Controls.Add(Me.chkPMobile)
        Me.CamerasProcessed.Controls.Add(Me.chkMobile)
        Me.CamerasProcessed.Controls.Add(Me.chkRedLight)
        Me.CamerasProcessed.Controls.Add(Me.chkSpecs)
        Me.CamerasProcessed.Controls.Add(Me.chkGatso)
        Me.CamerasProcessed.Controls.Add(Me.RedLightProcessed)
        Me.CamerasProcessed.Controls.Add(Me.PMobileProcessed)
        Me.CamerasProcessed.Controls.Add(Me.MobileProcessed)
        Me.CamerasProcessed.Controls.Add(Me.Specsprocessed)
        Me.CamerasProcessed.Controls.Add(Me.GatsoProcessed)
        Me.CamerasProcessed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CamerasProcessed.Location = New System.Drawing.Point(6, 395)
        Me.CamerasProcessed.Name = "CamerasProcessed"
        Me.CamerasProcessed.Size = New System.Drawing.Size(163, 185)
        Me.CamerasProcessed.TabIndex = 11
        Me.CamerasProcessed.TabStop = False
        Me.CamerasProcessed.Text = "Include? / Number Processed"
        '
        'lblUnverified
        '
        Me.lblUnverified.BackColor = System.Drawing.Color.LightBlue
        Me.lblUnverified.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnverified.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnverified.Location = New System.Drawing.Point(92, 47)
        Me.lblUnverified.MinimumSize = New System.Drawing.Size(65, 18)
        Me.lblUnverified.Name = "lblUnverified"
        Me.lblUnverified.Size = New System.Drawing.Size(65, 19)
        Me.lblUnverified.TabIndex = 62
        Me.lblUnverified.Text = "Excluded"
        Me.lblUnverified.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjacent
        '
        Me.lblAdjacent.BackColor = System.Drawing.Color.LightBlue
        Me.lblAdjacent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAdjacent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjacent.Location = New System.Drawing.Point(92, 27)
        Me.lblAdjacent.MinimumSize = New System.Drawing.Size(65, 18)
        Me.lblAdjacent.Name = "lblAdjacent"
        Me.lblAdjacent.Size = New System.Drawing.Size(65, 19)
        Me.lblAdjacent.TabIndex = 61
        Me.lblAdjacent.Text = "Removed"
        Me.lblAdjacent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUnknown
        '
        Me.chkUnknown.AutoSize = True
        Me.chkUnknown.Checked = My.MySettings.Default.UnknownChecked
        Me.chkUnknown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUnknown.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UnknownChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkUnknown.Location = New System.Drawing.Point(2, 47)
        Me.chkUnknown.Name = "chkUnknown"
        Me.chkUnknown.Size = New System.Drawing.Size(74, 17)
        Me.chkUnknown.TabIndex = 60
        Me.chkUnknown.Text = "Unverified"
        Me.chkUnknown.UseVisualStyleBackColor = True
        '
        'AllowDuplicates
        '
        Me.AllowDuplicates.AutoSize = True
        Me.AllowDuplicates.Checked = My.MySettings.Default.DuplicatesEnabled
        Me.AllowDuplicates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AllowDuplicates.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DuplicatesEnabled", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AllowDuplicates.Location = New System.Drawing.Point(2, 27)
        Me.AllowDuplicates.Name = "AllowDuplicates"
        Me.AllowDuplicates.Size = New System.Drawing.Size(68, 17)
        Me.AllowDuplicates.TabIndex = 59
        Me.AllowDuplicates.Text = "Adjacent"
        Me.AllowDuplicates.UseVisualStyleBackColor = True
        '
        'chkPMobile
        '
        Me.chkPMobile.Checked = My.MySettings.Default.PMobileChecked
        Me.chkPMobile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPMobile.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PMobileChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPMobile.Location = New System.Drawing.Point(2, 117)
        Me.chkPMobile.Name = "chkPMobile"
        Me.chkPMobile.Size = New System.Drawing.Size(70, 18)
        Me.chkPMobile.TabIndex = 53
        Me.chkPMobile.Text = "PMobile"
        Me.chkPMobile.UseVisualStyleBackColor = True
        '
        'chkMobile
        '
        Me.chkMobile.Checked = My.MySettings.Default.MobileChecked
        Me.chkMobile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMobile.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MobileChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMobile.Location = New System.Drawing.Point(2, 97)
        Me.chkMobile.Name = "chkMobile"
        Me.chkMobile.Size = New System.Drawing.Size(70, 18)
        Me.chkMobile.TabIndex = 52
        Me.chkMobile.Text = "Mobile"
        Me.chkMobile.UseVisualStyleBackColor = True
        '
        'chkRedLight
        '
        Me.chkRedLight.Checked = My.MySettings.Default.RedLightChecked
        Me.chkRedLight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRedLight.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RedLightChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkRedLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRedLight.Location = New System.Drawing.Point(2, 137)
        Me.chkRedLight.Name = "chkRedLight"
        Me.chkRedLight.Size = New System.Drawing.Size(70, 18)
        Me.chkRedLight.TabIndex = 51
        Me.chkRedLight.Text = "RedLight"
        Me.chkRedLight.UseVisualStyleBackColor = True
        '
        'chkSpecs
        '
        Me.chkSpecs.AutoSize = True
        Me.chkSpecs.Checked = My.MySettings.Default.SpecsChecked
        Me.chkSpecs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSpecs.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SpecsChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSpecs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpecs.Location = New System.Drawing.Point(2, 157)
        Me.chkSpecs.Name = "chkSpecs"
        Me.chkSpecs.Size = New System.Drawing.Size(56, 17)
        Me.chkSpecs.TabIndex = 50
        Me.chkSpecs.Text = "Specs"
        Me.chkSpecs.UseVisualStyleBackColor = True
        '
        'chkGatso
        '
        Me.chkGatso.Checked = My.MySettings.Default.GatsoChecked
        Me.chkGatso.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGatso.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "GatsoChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGatso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGatso.Location = New System.Drawing.Point(2, 77)
        Me.chkGatso.Name = "chkGatso"
        Me.chkGatso.Size = New System.Drawing.Size(70, 18)
        Me.chkGatso.TabIndex = 46
        Me.chkGatso.Text = "Gatso"
        Me.chkGatso.UseVisualStyleBackColor = True
        '
        'RedLightProcessed
        '
        Me.RedLightProcessed.BackColor = System.Drawing.Color.LightBlue
        Me.RedLightProcessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RedLightProcessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedLightProcessed.Location = New System.Drawing.Point(92, 137)
        Me.RedLightProcessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.RedLightProcessed.Name = "RedLightProcessed"
        Me.RedLightProcessed.Size = New System.Drawing.Size(65, 19)
        Me.RedLightProcessed.TabIndex = 9
        Me.RedLightProcessed.Text = "0"
        Me.RedLightProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PMobileProcessed
        '
        Me.PMobileProcessed.BackColor = System.Drawing.Color.LightBlue
        Me.PMobileProcessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PMobileProcessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMobileProcessed.Location = New System.Drawing.Point(92, 117)
        Me.PMobileProcessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.PMobileProcessed.Name = "PMobileProcessed"
        Me.PMobileProcessed.Size = New System.Drawing.Size(65, 19)
        Me.PMobileProcessed.TabIndex = 7
        Me.PMobileProcessed.Text = "0"
        Me.PMobileProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MobileProcessed
        '
        Me.MobileProcessed.BackColor = System.Drawing.Color.LightBlue
        Me.MobileProcessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MobileProcessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileProcessed.Location = New System.Drawing.Point(92, 97)
        Me.MobileProcessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.MobileProcessed.Name = "MobileProcessed"
        Me.MobileProcessed.Size = New System.Drawing.Size(65, 19)
        Me.MobileProcessed.TabIndex = 5
        Me.MobileProcessed.Text = "0"
        Me.MobileProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Specsprocessed
        '
        Me.Specsprocessed.BackColor = System.Drawing.Color.LightBlue
        Me.Specsprocessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Specsprocessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Specsprocessed.Location = New System.Drawing.Point(92, 157)
        Me.Specsprocessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.Specsprocessed.Name = "Specsprocessed"
        Me.Specsprocessed.Size = New System.Drawing.Size(65, 19)
        Me.Specsprocessed.TabIndex = 3
        Me.Specsprocessed.Text = "0"
        Me.Specsprocessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GatsoProcessed
        '
        Me.GatsoProcessed.BackColor = System.Drawing.Color.LightBlue
        Me.GatsoProcessed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GatsoProcessed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GatsoProcessed.Location = New System.Drawing.Point(92, 77)
        Me.GatsoProcessed.MinimumSize = New System.Drawing.Size(65, 18)
        Me.GatsoProcessed.Name = "GatsoProcessed"
        Me.GatsoProcessed.Size = New System.Drawing.Size(65, 19)
        Me.GatsoProcessed.TabIndex = 1
        Me.GatsoProcessed.Text = "0"
        Me.GatsoProcessed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox
        '
        Me.PictureBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox.FormattingEnabled = True
        Me.PictureBox.Location = New System.Drawing.Point(419, 18)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(205, 368)
        Me.PictureBox.TabIndex = 8
        '
        'AudioBox
        '
        Me.AudioBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioBox.FormattingEnabled = True
        Me.AudioBox.Location = New System.Drawing.Point(212, 18)
        Me.AudioBox.Name = "AudioBox"
        Me.AudioBox.Size = New System.Drawing.Size(205, 368)
        Me.AudioBox.TabIndex = 7
        '
        'MainCameraBox
        '
        Me.MainCameraBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainCameraBox.FormattingEnabled = True
        Me.MainCameraBox.Location = New System.Drawing.Point(5, 18)
        Me.MainCameraBox.Name = "MainCameraBox"
        Me.MainCameraBox.Size = New System.Drawing.Size(205, 368)
        Me.MainCameraBox.TabIndex = 6
        '
        'ProcessingGroup
        '
        Me.ProcessingGroup.Controls.Add(Me.ProgressBar1)
        Me.ProcessingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessingGroup.Location = New System.Drawing.Point(5, 588)
        Me.ProcessingGroup.Name = "ProcessingGroup"
        Me.ProcessingGroup.Size = New System.Drawing.Size(620, 47)
        Me.ProcessingGroup.TabIndex = 5
        Me.ProcessingGroup.TabStop = False
        Me.ProcessingGroup.Text = "Processing"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 17)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(608, 21)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 0
        '
        'GatsoGroup
        '
        Me.GatsoGroup.Controls.Add(Me.txtGatsoVarDefault1)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOverVar)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver70)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver60)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver50)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver40)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver30)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoOver20)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoAppVar1)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp701)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp601)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp501)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp401)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp301)
        Me.GatsoGroup.Controls.Add(Me.txtGatsoApp201)
        Me.GatsoGroup.Controls.Add(Me.lblGatsoVar)
        Me.GatsoGroup.Controls.Add(Me.lblGatso70)
        Me.GatsoGroup.Controls.Add(Me.lblGatso60)
        Me.GatsoGroup.Controls.Add(Me.lblGatso50)
        Me.GatsoGroup.Controls.Add(Me.lblGatso40)
        Me.GatsoGroup.Controls.Add(Me.lblGatso30)
        Me.GatsoGroup.Controls.Add(Me.lblGatso20)
        Me.GatsoGroup.Location = New System.Drawing.Point(5, 40)
        Me.GatsoGroup.Name = "GatsoGroup"
        Me.GatsoGroup.Size = New System.Drawing.Size(227, 176)
        Me.GatsoGroup.TabIndex = 3
        Me.GatsoGroup.TabStop = False
        Me.GatsoGroup.Text = "Gatso Group"
        '
        'txtGatsoVarDefault1
        '
        Me.txtGatsoVarDefault1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGatsoVarDefault1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoVarDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoVarDefault1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoVarDefault1.Location = New System.Drawing.Point(61, 149)
        Me.txtGatsoVarDefault1.MaxLength = 2
        Me.txtGatsoVarDefault1.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoVarDefault1.Name = "txtGatsoVarDefault1"
        Me.txtGatsoVarDefault1.Size = New System.Drawing.Size(33, 21)
        Me.txtGatsoVarDefault1.TabIndex = 12
        Me.txtGatsoVarDefault1.Text = My.MySettings.Default.txtGatsoVarDefault
        Me.txtGatsoVarDefault1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOverVar
        '
        Me.txtGatsoOverVar.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOverVar.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOverVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOverVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOverVar.Location = New System.Drawing.Point(172, 149)
        Me.txtGatsoOverVar.MaxLength = 2
        Me.txtGatsoOverVar.Name = "txtGatsoOverVar"
        Me.txtGatsoOverVar.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOverVar.TabIndex = 14
        Me.txtGatsoOverVar.Text = My.MySettings.Default.txtGatsoOverVar
        Me.txtGatsoOverVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver70
        '
        Me.txtGatsoOver70.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver70.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver70.Location = New System.Drawing.Point(172, 127)
        Me.txtGatsoOver70.MaxLength = 2
        Me.txtGatsoOver70.Name = "txtGatsoOver70"
        Me.txtGatsoOver70.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver70.TabIndex = 11
        Me.txtGatsoOver70.Text = My.MySettings.Default.txtGatsoOver70
        Me.txtGatsoOver70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver60
        '
        Me.txtGatsoOver60.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver60.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver60.Location = New System.Drawing.Point(172, 105)
        Me.txtGatsoOver60.MaxLength = 2
        Me.txtGatsoOver60.Name = "txtGatsoOver60"
        Me.txtGatsoOver60.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver60.TabIndex = 9
        Me.txtGatsoOver60.Text = My.MySettings.Default.txtGatsoOver60
        Me.txtGatsoOver60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver50
        '
        Me.txtGatsoOver50.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver50.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver50.Location = New System.Drawing.Point(172, 83)
        Me.txtGatsoOver50.MaxLength = 2
        Me.txtGatsoOver50.Name = "txtGatsoOver50"
        Me.txtGatsoOver50.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver50.TabIndex = 7
        Me.txtGatsoOver50.Text = My.MySettings.Default.txtGatsoOver50
        Me.txtGatsoOver50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver40
        '
        Me.txtGatsoOver40.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver40.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver40.Location = New System.Drawing.Point(172, 61)
        Me.txtGatsoOver40.MaxLength = 2
        Me.txtGatsoOver40.Name = "txtGatsoOver40"
        Me.txtGatsoOver40.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver40.TabIndex = 5
        Me.txtGatsoOver40.Text = My.MySettings.Default.txtGatsoOver40
        Me.txtGatsoOver40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver30
        '
        Me.txtGatsoOver30.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver30.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver30.Location = New System.Drawing.Point(172, 39)
        Me.txtGatsoOver30.MaxLength = 2
        Me.txtGatsoOver30.Name = "txtGatsoOver30"
        Me.txtGatsoOver30.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver30.TabIndex = 3
        Me.txtGatsoOver30.Text = My.MySettings.Default.txtGatsoOver30
        Me.txtGatsoOver30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoOver20
        '
        Me.txtGatsoOver20.BackColor = System.Drawing.Color.LightPink
        Me.txtGatsoOver20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoOver20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoOver20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoOver20.Location = New System.Drawing.Point(172, 17)
        Me.txtGatsoOver20.MaxLength = 2
        Me.txtGatsoOver20.MinimumSize = New System.Drawing.Size(4, 18)
        Me.txtGatsoOver20.Name = "txtGatsoOver20"
        Me.txtGatsoOver20.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoOver20.TabIndex = 1
        Me.txtGatsoOver20.Text = My.MySettings.Default.txtGatsoOver20
        Me.txtGatsoOver20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoAppVar1
        '
        Me.txtGatsoAppVar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoAppVar1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoAppVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoAppVar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoAppVar1.Location = New System.Drawing.Point(95, 149)
        Me.txtGatsoAppVar1.MaxLength = 2
        Me.txtGatsoAppVar1.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoAppVar1.Name = "txtGatsoAppVar1"
        Me.txtGatsoAppVar1.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoAppVar1.TabIndex = 13
        Me.txtGatsoAppVar1.Text = My.MySettings.Default.txtGatsoAppVar
        Me.txtGatsoAppVar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp701
        '
        Me.txtGatsoApp701.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp701.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp701.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp701.Location = New System.Drawing.Point(95, 127)
        Me.txtGatsoApp701.MaxLength = 2
        Me.txtGatsoApp701.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp701.Name = "txtGatsoApp701"
        Me.txtGatsoApp701.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp701.TabIndex = 10
        Me.txtGatsoApp701.Text = My.MySettings.Default.txtGatsoApp70
        Me.txtGatsoApp701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp601
        '
        Me.txtGatsoApp601.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp601.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp601.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp601.Location = New System.Drawing.Point(95, 105)
        Me.txtGatsoApp601.MaxLength = 2
        Me.txtGatsoApp601.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp601.Name = "txtGatsoApp601"
        Me.txtGatsoApp601.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp601.TabIndex = 8
        Me.txtGatsoApp601.Text = My.MySettings.Default.txtGatsoApp60
        Me.txtGatsoApp601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp501
        '
        Me.txtGatsoApp501.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp501.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp501.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp501.Location = New System.Drawing.Point(95, 83)
        Me.txtGatsoApp501.MaxLength = 2
        Me.txtGatsoApp501.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp501.Name = "txtGatsoApp501"
        Me.txtGatsoApp501.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp501.TabIndex = 6
        Me.txtGatsoApp501.Text = My.MySettings.Default.txtGatsoApp50
        Me.txtGatsoApp501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp401
        '
        Me.txtGatsoApp401.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp401.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp401.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp401.Location = New System.Drawing.Point(95, 61)
        Me.txtGatsoApp401.MaxLength = 2
        Me.txtGatsoApp401.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp401.Name = "txtGatsoApp401"
        Me.txtGatsoApp401.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp401.TabIndex = 4
        Me.txtGatsoApp401.Text = My.MySettings.Default.txtGatsoApp40
        Me.txtGatsoApp401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp301
        '
        Me.txtGatsoApp301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp301.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp301.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp301.Location = New System.Drawing.Point(95, 39)
        Me.txtGatsoApp301.MaxLength = 2
        Me.txtGatsoApp301.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp301.Name = "txtGatsoApp301"
        Me.txtGatsoApp301.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp301.TabIndex = 2
        Me.txtGatsoApp301.Text = My.MySettings.Default.txtGatsoApp30
        Me.txtGatsoApp301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGatsoApp201
        '
        Me.txtGatsoApp201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGatsoApp201.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtGatsoApp20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGatsoApp201.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGatsoApp201.Location = New System.Drawing.Point(95, 17)
        Me.txtGatsoApp201.MaxLength = 2
        Me.txtGatsoApp201.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtGatsoApp201.Name = "txtGatsoApp201"
        Me.txtGatsoApp201.Size = New System.Drawing.Size(42, 21)
        Me.txtGatsoApp201.TabIndex = 0
        Me.txtGatsoApp201.Text = My.MySettings.Default.txtGatsoApp20
        Me.txtGatsoApp201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGatsoVar
        '
        Me.lblGatsoVar.AutoSize = True
        Me.lblGatsoVar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatsoVar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatsoVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatsoVar.Location = New System.Drawing.Point(15, 149)
        Me.lblGatsoVar.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatsoVar.Name = "lblGatsoVar"
        Me.lblGatsoVar.Size = New System.Drawing.Size(44, 21)
        Me.lblGatsoVar.TabIndex = 6
        Me.lblGatsoVar.Text = "Var"
        Me.lblGatsoVar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso70
        '
        Me.lblGatso70.AutoSize = True
        Me.lblGatso70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso70.Location = New System.Drawing.Point(15, 127)
        Me.lblGatso70.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso70.Name = "lblGatso70"
        Me.lblGatso70.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso70.TabIndex = 5
        Me.lblGatso70.Text = "70"
        Me.lblGatso70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso60
        '
        Me.lblGatso60.AutoSize = True
        Me.lblGatso60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso60.Location = New System.Drawing.Point(15, 105)
        Me.lblGatso60.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso60.Name = "lblGatso60"
        Me.lblGatso60.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso60.TabIndex = 4
        Me.lblGatso60.Text = "60"
        Me.lblGatso60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso50
        '
        Me.lblGatso50.AutoSize = True
        Me.lblGatso50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso50.Location = New System.Drawing.Point(15, 83)
        Me.lblGatso50.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso50.Name = "lblGatso50"
        Me.lblGatso50.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso50.TabIndex = 3
        Me.lblGatso50.Text = "50"
        Me.lblGatso50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso40
        '
        Me.lblGatso40.AutoSize = True
        Me.lblGatso40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso40.Location = New System.Drawing.Point(15, 61)
        Me.lblGatso40.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso40.Name = "lblGatso40"
        Me.lblGatso40.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso40.TabIndex = 2
        Me.lblGatso40.Text = "40"
        Me.lblGatso40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso30
        '
        Me.lblGatso30.AutoSize = True
        Me.lblGatso30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso30.Location = New System.Drawing.Point(15, 39)
        Me.lblGatso30.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso30.Name = "lblGatso30"
        Me.lblGatso30.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso30.TabIndex = 1
        Me.lblGatso30.Text = "30"
        Me.lblGatso30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGatso20
        '
        Me.lblGatso20.AutoSize = True
        Me.lblGatso20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGatso20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGatso20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatso20.Location = New System.Drawing.Point(15, 17)
        Me.lblGatso20.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblGatso20.Name = "lblGatso20"
        Me.lblGatso20.Size = New System.Drawing.Size(44, 21)
        Me.lblGatso20.TabIndex = 0
        Me.lblGatso20.Text = "20"
        Me.lblGatso20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProximitySettings
        '
        Me.ProximitySettings.Controls.Add(Me.RedLightGroup)
        Me.ProximitySettings.Controls.Add(Me.MobileGroup)
        Me.ProximitySettings.Controls.Add(Me.SpecsGroup)
        Me.ProximitySettings.Controls.Add(Me.GatsoGroup)
        Me.ProximitySettings.Controls.Add(Me.lblOverSpeed)
        Me.ProximitySettings.Controls.Add(Me.lblApproach)
        Me.ProximitySettings.Controls.Add(Me.lblSpeed)
        Me.ProximitySettings.Location = New System.Drawing.Point(635, 27)
        Me.ProximitySettings.Name = "ProximitySettings"
        Me.ProximitySettings.Size = New System.Drawing.Size(237, 640)
        Me.ProximitySettings.TabIndex = 1
        Me.ProximitySettings.TabStop = False
        Me.ProximitySettings.Text = "Proximity Settings"
        '
        'RedLightGroup
        '
        Me.RedLightGroup.Controls.Add(Me.txtRedlightDefault1)
        Me.RedLightGroup.Controls.Add(Me.txtRedLightOver)
        Me.RedLightGroup.Controls.Add(Me.txtRedLightApp1)
        Me.RedLightGroup.Controls.Add(Me.lblRedLightSpeed)
        Me.RedLightGroup.Location = New System.Drawing.Point(5, 588)
        Me.RedLightGroup.Name = "RedLightGroup"
        Me.RedLightGroup.Size = New System.Drawing.Size(227, 46)
        Me.RedLightGroup.TabIndex = 6
        Me.RedLightGroup.TabStop = False
        Me.RedLightGroup.Text = "RedLight Group"
        '
        'txtRedlightDefault1
        '
        Me.txtRedlightDefault1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRedlightDefault1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtRedLightDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtRedlightDefault1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRedlightDefault1.Location = New System.Drawing.Point(61, 17)
        Me.txtRedlightDefault1.MaxLength = 2
        Me.txtRedlightDefault1.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtRedlightDefault1.Name = "txtRedlightDefault1"
        Me.txtRedlightDefault1.Size = New System.Drawing.Size(33, 21)
        Me.txtRedlightDefault1.TabIndex = 42
        Me.txtRedlightDefault1.Text = My.MySettings.Default.txtRedLightDefault
        Me.txtRedlightDefault1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRedLightOver
        '
        Me.txtRedLightOver.BackColor = System.Drawing.Color.LightPink
        Me.txtRedLightOver.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtRedLightOver", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtRedLightOver.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRedLightOver.Location = New System.Drawing.Point(172, 17)
        Me.txtRedLightOver.MaxLength = 2
        Me.txtRedLightOver.Name = "txtRedLightOver"
        Me.txtRedLightOver.Size = New System.Drawing.Size(42, 21)
        Me.txtRedLightOver.TabIndex = 44
        Me.txtRedLightOver.Text = My.MySettings.Default.txtRedLightOver
        Me.txtRedLightOver.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRedLightApp1
        '
        Me.txtRedLightApp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRedLightApp1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtRedLightApp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtRedLightApp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRedLightApp1.Location = New System.Drawing.Point(95, 17)
        Me.txtRedLightApp1.MaxLength = 2
        Me.txtRedLightApp1.Name = "txtRedLightApp1"
        Me.txtRedLightApp1.Size = New System.Drawing.Size(42, 21)
        Me.txtRedLightApp1.TabIndex = 43
        Me.txtRedLightApp1.Text = My.MySettings.Default.txtRedLightApp
        Me.txtRedLightApp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRedLightSpeed
        '
        Me.lblRedLightSpeed.AutoSize = True
        Me.lblRedLightSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRedLightSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRedLightSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRedLightSpeed.Location = New System.Drawing.Point(15, 17)
        Me.lblRedLightSpeed.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblRedLightSpeed.Name = "lblRedLightSpeed"
        Me.lblRedLightSpeed.Size = New System.Drawing.Size(45, 21)
        Me.lblRedLightSpeed.TabIndex = 6
        Me.lblRedLightSpeed.Text = "All"
        Me.lblRedLightSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MobileGroup
        '
        Me.MobileGroup.Controls.Add(Me.txtMobileVarDefault1)
        Me.MobileGroup.Controls.Add(Me.txtMobileOverVar)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver70)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver60)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver50)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver40)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver30)
        Me.MobileGroup.Controls.Add(Me.txtMobileOver20)
        Me.MobileGroup.Controls.Add(Me.txtMobileAppVar1)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp701)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp601)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp501)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp401)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp301)
        Me.MobileGroup.Controls.Add(Me.txtMobileApp201)
        Me.MobileGroup.Controls.Add(Me.lblMobileVar)
        Me.MobileGroup.Controls.Add(Me.lblMobile70)
        Me.MobileGroup.Controls.Add(Me.lblMobile60)
        Me.MobileGroup.Controls.Add(Me.lblMobile50)
        Me.MobileGroup.Controls.Add(Me.lblMobile40)
        Me.MobileGroup.Controls.Add(Me.lblMobile30)
        Me.MobileGroup.Controls.Add(Me.lblMobile20)
        Me.MobileGroup.Location = New System.Drawing.Point(5, 222)
        Me.MobileGroup.Name = "MobileGroup"
        Me.MobileGroup.Size = New System.Drawing.Size(227, 177)
        Me.MobileGroup.TabIndex = 5
        Me.MobileGroup.TabStop = False
        Me.MobileGroup.Text = "Mobile Group"
        '
        'txtMobileVarDefault1
        '
        Me.txtMobileVarDefault1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMobileVarDefault1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileVarDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileVarDefault1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileVarDefault1.Location = New System.Drawing.Point(61, 149)
        Me.txtMobileVarDefault1.MaxLength = 2
        Me.txtMobileVarDefault1.Name = "txtMobileVarDefault1"
        Me.txtMobileVarDefault1.Size = New System.Drawing.Size(33, 21)
        Me.txtMobileVarDefault1.TabIndex = 39
        Me.txtMobileVarDefault1.Text = My.MySettings.Default.txtMobileVarDefault
        Me.txtMobileVarDefault1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOverVar
        '
        Me.txtMobileOverVar.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOverVar.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOverVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOverVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOverVar.Location = New System.Drawing.Point(172, 149)
        Me.txtMobileOverVar.MaxLength = 2
        Me.txtMobileOverVar.Name = "txtMobileOverVar"
        Me.txtMobileOverVar.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOverVar.TabIndex = 41
        Me.txtMobileOverVar.Text = My.MySettings.Default.txtMobileOverVar
        Me.txtMobileOverVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver70
        '
        Me.txtMobileOver70.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver70.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver70.Location = New System.Drawing.Point(172, 127)
        Me.txtMobileOver70.MaxLength = 2
        Me.txtMobileOver70.Name = "txtMobileOver70"
        Me.txtMobileOver70.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver70.TabIndex = 38
        Me.txtMobileOver70.Text = My.MySettings.Default.txtMobileOver70
        Me.txtMobileOver70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver60
        '
        Me.txtMobileOver60.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver60.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver60.Location = New System.Drawing.Point(172, 105)
        Me.txtMobileOver60.MaxLength = 2
        Me.txtMobileOver60.Name = "txtMobileOver60"
        Me.txtMobileOver60.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver60.TabIndex = 36
        Me.txtMobileOver60.Text = My.MySettings.Default.txtMobileOver60
        Me.txtMobileOver60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver50
        '
        Me.txtMobileOver50.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver50.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver50.Location = New System.Drawing.Point(172, 83)
        Me.txtMobileOver50.MaxLength = 2
        Me.txtMobileOver50.Name = "txtMobileOver50"
        Me.txtMobileOver50.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver50.TabIndex = 34
        Me.txtMobileOver50.Text = My.MySettings.Default.txtMobileOver50
        Me.txtMobileOver50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver40
        '
        Me.txtMobileOver40.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver40.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver40.Location = New System.Drawing.Point(172, 61)
        Me.txtMobileOver40.MaxLength = 2
        Me.txtMobileOver40.Name = "txtMobileOver40"
        Me.txtMobileOver40.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver40.TabIndex = 32
        Me.txtMobileOver40.Text = My.MySettings.Default.txtMobileOver40
        Me.txtMobileOver40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver30
        '
        Me.txtMobileOver30.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver30.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver30.Location = New System.Drawing.Point(172, 39)
        Me.txtMobileOver30.MaxLength = 2
        Me.txtMobileOver30.Name = "txtMobileOver30"
        Me.txtMobileOver30.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver30.TabIndex = 30
        Me.txtMobileOver30.Text = My.MySettings.Default.txtMobileOver30
        Me.txtMobileOver30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileOver20
        '
        Me.txtMobileOver20.BackColor = System.Drawing.Color.LightPink
        Me.txtMobileOver20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileOver20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileOver20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileOver20.Location = New System.Drawing.Point(172, 17)
        Me.txtMobileOver20.MaxLength = 2
        Me.txtMobileOver20.Name = "txtMobileOver20"
        Me.txtMobileOver20.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileOver20.TabIndex = 28
        Me.txtMobileOver20.Text = My.MySettings.Default.txtMobileOver20
        Me.txtMobileOver20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileAppVar1
        '
        Me.txtMobileAppVar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileAppVar1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileAppVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileAppVar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileAppVar1.Location = New System.Drawing.Point(95, 149)
        Me.txtMobileAppVar1.MaxLength = 2
        Me.txtMobileAppVar1.Name = "txtMobileAppVar1"
        Me.txtMobileAppVar1.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileAppVar1.TabIndex = 40
        Me.txtMobileAppVar1.Text = My.MySettings.Default.txtMobileAppVar
        Me.txtMobileAppVar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp701
        '
        Me.txtMobileApp701.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp701.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp701.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp701.Location = New System.Drawing.Point(95, 127)
        Me.txtMobileApp701.MaxLength = 2
        Me.txtMobileApp701.Name = "txtMobileApp701"
        Me.txtMobileApp701.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp701.TabIndex = 37
        Me.txtMobileApp701.Text = My.MySettings.Default.txtMobileApp70
        Me.txtMobileApp701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp601
        '
        Me.txtMobileApp601.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp601.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp601.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp601.Location = New System.Drawing.Point(95, 105)
        Me.txtMobileApp601.MaxLength = 2
        Me.txtMobileApp601.Name = "txtMobileApp601"
        Me.txtMobileApp601.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp601.TabIndex = 35
        Me.txtMobileApp601.Text = My.MySettings.Default.txtMobileApp60
        Me.txtMobileApp601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp501
        '
        Me.txtMobileApp501.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp501.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp501.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp501.Location = New System.Drawing.Point(95, 83)
        Me.txtMobileApp501.MaxLength = 2
        Me.txtMobileApp501.Name = "txtMobileApp501"
        Me.txtMobileApp501.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp501.TabIndex = 33
        Me.txtMobileApp501.Text = My.MySettings.Default.txtMobileApp50
        Me.txtMobileApp501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp401
        '
        Me.txtMobileApp401.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp401.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp401.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp401.Location = New System.Drawing.Point(95, 61)
        Me.txtMobileApp401.MaxLength = 2
        Me.txtMobileApp401.Name = "txtMobileApp401"
        Me.txtMobileApp401.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp401.TabIndex = 31
        Me.txtMobileApp401.Text = My.MySettings.Default.txtMobileApp40
        Me.txtMobileApp401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp301
        '
        Me.txtMobileApp301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp301.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp301.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp301.Location = New System.Drawing.Point(95, 39)
        Me.txtMobileApp301.MaxLength = 2
        Me.txtMobileApp301.Name = "txtMobileApp301"
        Me.txtMobileApp301.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp301.TabIndex = 29
        Me.txtMobileApp301.Text = My.MySettings.Default.txtMobileApp30
        Me.txtMobileApp301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobileApp201
        '
        Me.txtMobileApp201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMobileApp201.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtMobileApp20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtMobileApp201.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileApp201.Location = New System.Drawing.Point(95, 17)
        Me.txtMobileApp201.MaxLength = 2
        Me.txtMobileApp201.Name = "txtMobileApp201"
        Me.txtMobileApp201.Size = New System.Drawing.Size(42, 21)
        Me.txtMobileApp201.TabIndex = 27
        Me.txtMobileApp201.Text = My.MySettings.Default.txtMobileApp20
        Me.txtMobileApp201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMobileVar
        '
        Me.lblMobileVar.AutoSize = True
        Me.lblMobileVar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobileVar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobileVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobileVar.Location = New System.Drawing.Point(15, 149)
        Me.lblMobileVar.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobileVar.Name = "lblMobileVar"
        Me.lblMobileVar.Size = New System.Drawing.Size(45, 21)
        Me.lblMobileVar.TabIndex = 6
        Me.lblMobileVar.Text = "Var"
        Me.lblMobileVar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile70
        '
        Me.lblMobile70.AutoSize = True
        Me.lblMobile70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile70.Location = New System.Drawing.Point(15, 127)
        Me.lblMobile70.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile70.Name = "lblMobile70"
        Me.lblMobile70.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile70.TabIndex = 5
        Me.lblMobile70.Text = "70"
        Me.lblMobile70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile60
        '
        Me.lblMobile60.AutoSize = True
        Me.lblMobile60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile60.Location = New System.Drawing.Point(15, 105)
        Me.lblMobile60.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile60.Name = "lblMobile60"
        Me.lblMobile60.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile60.TabIndex = 4
        Me.lblMobile60.Text = "60"
        Me.lblMobile60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile50
        '
        Me.lblMobile50.AutoSize = True
        Me.lblMobile50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile50.Location = New System.Drawing.Point(15, 83)
        Me.lblMobile50.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile50.Name = "lblMobile50"
        Me.lblMobile50.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile50.TabIndex = 3
        Me.lblMobile50.Text = "50"
        Me.lblMobile50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile40
        '
        Me.lblMobile40.AutoSize = True
        Me.lblMobile40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile40.Location = New System.Drawing.Point(15, 61)
        Me.lblMobile40.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile40.Name = "lblMobile40"
        Me.lblMobile40.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile40.TabIndex = 2
        Me.lblMobile40.Text = "40"
        Me.lblMobile40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile30
        '
        Me.lblMobile30.AutoSize = True
        Me.lblMobile30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile30.Location = New System.Drawing.Point(15, 39)
        Me.lblMobile30.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile30.Name = "lblMobile30"
        Me.lblMobile30.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile30.TabIndex = 1
        Me.lblMobile30.Text = "30"
        Me.lblMobile30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMobile20
        '
        Me.lblMobile20.AutoSize = True
        Me.lblMobile20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMobile20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMobile20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobile20.Location = New System.Drawing.Point(15, 17)
        Me.lblMobile20.MinimumSize = New System.Drawing.Size(45, 21)
        Me.lblMobile20.Name = "lblMobile20"
        Me.lblMobile20.Size = New System.Drawing.Size(45, 21)
        Me.lblMobile20.TabIndex = 0
        Me.lblMobile20.Text = "20"
        Me.lblMobile20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpecsGroup
        '
        Me.SpecsGroup.Controls.Add(Me.txtSpecsVarDefault1)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOverVar)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsAppVar1)
        Me.SpecsGroup.Controls.Add(Me.lblSpecsVar)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver70)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver60)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver50)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver40)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver30)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsOver20)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp701)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp601)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp501)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp401)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp301)
        Me.SpecsGroup.Controls.Add(Me.txtSpecsApp201)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs70)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs60)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs50)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs40)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs30)
        Me.SpecsGroup.Controls.Add(Me.lblSpecs20)
        Me.SpecsGroup.Location = New System.Drawing.Point(5, 406)
        Me.SpecsGroup.Name = "SpecsGroup"
        Me.SpecsGroup.Size = New System.Drawing.Size(227, 176)
        Me.SpecsGroup.TabIndex = 4
        Me.SpecsGroup.TabStop = False
        Me.SpecsGroup.Text = "Specs Group"
        '
        'txtSpecsVarDefault1
        '
        Me.txtSpecsVarDefault1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecsVarDefault1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsVarDefault", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsVarDefault1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsVarDefault1.Location = New System.Drawing.Point(61, 149)
        Me.txtSpecsVarDefault1.MaxLength = 2
        Me.txtSpecsVarDefault1.MinimumSize = New System.Drawing.Size(4, 21)
        Me.txtSpecsVarDefault1.Name = "txtSpecsVarDefault1"
        Me.txtSpecsVarDefault1.Size = New System.Drawing.Size(33, 21)
        Me.txtSpecsVarDefault1.TabIndex = 30
        Me.txtSpecsVarDefault1.Text = My.MySettings.Default.txtSpecsVarDefault
        Me.txtSpecsVarDefault1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOverVar
        '
        Me.txtSpecsOverVar.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOverVar.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOverVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOverVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOverVar.Location = New System.Drawing.Point(172, 149)
        Me.txtSpecsOverVar.MaxLength = 2
        Me.txtSpecsOverVar.Name = "txtSpecsOverVar"
        Me.txtSpecsOverVar.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOverVar.TabIndex = 29
        Me.txtSpecsOverVar.Text = My.MySettings.Default.txtSpecsOverVar
        Me.txtSpecsOverVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsAppVar1
        '
        Me.txtSpecsAppVar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsAppVar1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsAppVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsAppVar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsAppVar1.Location = New System.Drawing.Point(95, 149)
        Me.txtSpecsAppVar1.MaxLength = 2
        Me.txtSpecsAppVar1.Name = "txtSpecsAppVar1"
        Me.txtSpecsAppVar1.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsAppVar1.TabIndex = 28
        Me.txtSpecsAppVar1.Text = My.MySettings.Default.txtSpecsAppVar
        Me.txtSpecsAppVar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSpecsVar
        '
        Me.lblSpecsVar.AutoSize = True
        Me.lblSpecsVar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecsVar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecsVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecsVar.Location = New System.Drawing.Point(15, 149)
        Me.lblSpecsVar.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecsVar.Name = "lblSpecsVar"
        Me.lblSpecsVar.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecsVar.TabIndex = 27
        Me.lblSpecsVar.Text = "Var"
        Me.lblSpecsVar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSpecsOver70
        '
        Me.txtSpecsOver70.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver70.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver70.Location = New System.Drawing.Point(172, 127)
        Me.txtSpecsOver70.MaxLength = 2
        Me.txtSpecsOver70.Name = "txtSpecsOver70"
        Me.txtSpecsOver70.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver70.TabIndex = 26
        Me.txtSpecsOver70.Text = My.MySettings.Default.txtSpecsOver70
        Me.txtSpecsOver70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOver60
        '
        Me.txtSpecsOver60.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver60.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver60.Location = New System.Drawing.Point(172, 105)
        Me.txtSpecsOver60.MaxLength = 2
        Me.txtSpecsOver60.Name = "txtSpecsOver60"
        Me.txtSpecsOver60.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver60.TabIndex = 24
        Me.txtSpecsOver60.Text = My.MySettings.Default.txtSpecsOver60
        Me.txtSpecsOver60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOver50
        '
        Me.txtSpecsOver50.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver50.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver50.Location = New System.Drawing.Point(172, 83)
        Me.txtSpecsOver50.MaxLength = 2
        Me.txtSpecsOver50.Name = "txtSpecsOver50"
        Me.txtSpecsOver50.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver50.TabIndex = 22
        Me.txtSpecsOver50.Text = My.MySettings.Default.txtSpecsOver50
        Me.txtSpecsOver50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOver40
        '
        Me.txtSpecsOver40.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver40.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver40.Location = New System.Drawing.Point(172, 61)
        Me.txtSpecsOver40.MaxLength = 2
        Me.txtSpecsOver40.Name = "txtSpecsOver40"
        Me.txtSpecsOver40.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver40.TabIndex = 20
        Me.txtSpecsOver40.Text = My.MySettings.Default.txtSpecsOver40
        Me.txtSpecsOver40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOver30
        '
        Me.txtSpecsOver30.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver30.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver30.Location = New System.Drawing.Point(172, 39)
        Me.txtSpecsOver30.MaxLength = 2
        Me.txtSpecsOver30.Name = "txtSpecsOver30"
        Me.txtSpecsOver30.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver30.TabIndex = 18
        Me.txtSpecsOver30.Text = My.MySettings.Default.txtSpecsOver30
        Me.txtSpecsOver30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsOver20
        '
        Me.txtSpecsOver20.BackColor = System.Drawing.Color.LightPink
        Me.txtSpecsOver20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsOver20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsOver20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsOver20.Location = New System.Drawing.Point(172, 17)
        Me.txtSpecsOver20.MaxLength = 2
        Me.txtSpecsOver20.Name = "txtSpecsOver20"
        Me.txtSpecsOver20.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsOver20.TabIndex = 16
        Me.txtSpecsOver20.Text = My.MySettings.Default.txtSpecsOver20
        Me.txtSpecsOver20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp701
        '
        Me.txtSpecsApp701.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp701.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp70", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp701.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp701.Location = New System.Drawing.Point(95, 127)
        Me.txtSpecsApp701.MaxLength = 2
        Me.txtSpecsApp701.Name = "txtSpecsApp701"
        Me.txtSpecsApp701.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp701.TabIndex = 25
        Me.txtSpecsApp701.Text = My.MySettings.Default.txtSpecsApp70
        Me.txtSpecsApp701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp601
        '
        Me.txtSpecsApp601.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp601.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp60", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp601.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp601.Location = New System.Drawing.Point(95, 105)
        Me.txtSpecsApp601.MaxLength = 2
        Me.txtSpecsApp601.Name = "txtSpecsApp601"
        Me.txtSpecsApp601.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp601.TabIndex = 23
        Me.txtSpecsApp601.Text = My.MySettings.Default.txtSpecsApp60
        Me.txtSpecsApp601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp501
        '
        Me.txtSpecsApp501.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp501.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp50", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp501.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp501.Location = New System.Drawing.Point(95, 83)
        Me.txtSpecsApp501.MaxLength = 2
        Me.txtSpecsApp501.Name = "txtSpecsApp501"
        Me.txtSpecsApp501.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp501.TabIndex = 21
        Me.txtSpecsApp501.Text = My.MySettings.Default.txtSpecsApp50
        Me.txtSpecsApp501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp401
        '
        Me.txtSpecsApp401.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp401.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp40", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp401.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp401.Location = New System.Drawing.Point(95, 61)
        Me.txtSpecsApp401.MaxLength = 2
        Me.txtSpecsApp401.Name = "txtSpecsApp401"
        Me.txtSpecsApp401.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp401.TabIndex = 19
        Me.txtSpecsApp401.Text = My.MySettings.Default.txtSpecsApp40
        Me.txtSpecsApp401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp301
        '
        Me.txtSpecsApp301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp301.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp301.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp301.Location = New System.Drawing.Point(95, 39)
        Me.txtSpecsApp301.MaxLength = 2
        Me.txtSpecsApp301.Name = "txtSpecsApp301"
        Me.txtSpecsApp301.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp301.TabIndex = 17
        Me.txtSpecsApp301.Text = My.MySettings.Default.txtSpecsApp30
        Me.txtSpecsApp301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpecsApp201
        '
        Me.txtSpecsApp201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpecsApp201.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "txtSpecsApp20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSpecsApp201.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpecsApp201.Location = New System.Drawing.Point(95, 17)
        Me.txtSpecsApp201.MaxLength = 2
        Me.txtSpecsApp201.Name = "txtSpecsApp201"
        Me.txtSpecsApp201.Size = New System.Drawing.Size(42, 21)
        Me.txtSpecsApp201.TabIndex = 15
        Me.txtSpecsApp201.Text = My.MySettings.Default.txtSpecsApp20
        Me.txtSpecsApp201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSpecs70
        '
        Me.lblSpecs70.AutoSize = True
        Me.lblSpecs70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs70.Location = New System.Drawing.Point(15, 127)
        Me.lblSpecs70.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs70.Name = "lblSpecs70"
        Me.lblSpecs70.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs70.TabIndex = 5
        Me.lblSpecs70.Text = "70"
        Me.lblSpecs70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecs60
        '
        Me.lblSpecs60.AutoSize = True
        Me.lblSpecs60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs60.Location = New System.Drawing.Point(15, 105)
        Me.lblSpecs60.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs60.Name = "lblSpecs60"
        Me.lblSpecs60.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs60.TabIndex = 4
        Me.lblSpecs60.Text = "60"
        Me.lblSpecs60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecs50
        '
        Me.lblSpecs50.AutoSize = True
        Me.lblSpecs50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs50.Location = New System.Drawing.Point(15, 83)
        Me.lblSpecs50.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs50.Name = "lblSpecs50"
        Me.lblSpecs50.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs50.TabIndex = 3
        Me.lblSpecs50.Text = "50"
        Me.lblSpecs50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecs40
        '
        Me.lblSpecs40.AutoSize = True
        Me.lblSpecs40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs40.Location = New System.Drawing.Point(15, 61)
        Me.lblSpecs40.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs40.Name = "lblSpecs40"
        Me.lblSpecs40.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs40.TabIndex = 2
        Me.lblSpecs40.Text = "40"
        Me.lblSpecs40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecs30
        '
        Me.lblSpecs30.AutoSize = True
        Me.lblSpecs30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs30.Location = New System.Drawing.Point(15, 39)
        Me.lblSpecs30.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs30.Name = "lblSpecs30"
        Me.lblSpecs30.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs30.TabIndex = 1
        Me.lblSpecs30.Text = "30"
        Me.lblSpecs30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecs20
        '
        Me.lblSpecs20.AutoSize = True
        Me.lblSpecs20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpecs20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpecs20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecs20.Location = New System.Drawing.Point(15, 17)
        Me.lblSpecs20.MinimumSize = New System.Drawing.Size(44, 21)
        Me.lblSpecs20.Name = "lblSpecs20"
        Me.lblSpecs20.Size = New System.Drawing.Size(44, 21)
        Me.lblSpecs20.TabIndex = 0
        Me.lblSpecs20.Text = "20"
        Me.lblSpecs20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverSpeed
        '
        Me.lblOverSpeed.AutoSize = True
        Me.lblOverSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblOverSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOverSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverSpeed.Location = New System.Drawing.Point(158, 15)
        Me.lblOverSpeed.MinimumSize = New System.Drawing.Size(70, 20)
        Me.lblOverSpeed.Name = "lblOverSpeed"
        Me.lblOverSpeed.Size = New System.Drawing.Size(72, 20)
        Me.lblOverSpeed.TabIndex = 2
        Me.lblOverSpeed.Text = "OverSpeed"
        Me.lblOverSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblApproach
        '
        Me.lblApproach.AutoSize = True
        Me.lblApproach.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblApproach.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblApproach.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApproach.Location = New System.Drawing.Point(82, 15)
        Me.lblApproach.MinimumSize = New System.Drawing.Size(70, 20)
        Me.lblApproach.Name = "lblApproach"
        Me.lblApproach.Size = New System.Drawing.Size(70, 20)
        Me.lblApproach.TabIndex = 1
        Me.lblApproach.Text = "Approach"
        Me.lblApproach.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.Location = New System.Drawing.Point(6, 15)
        Me.lblSpeed.MinimumSize = New System.Drawing.Size(70, 20)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(70, 20)
        Me.lblSpeed.TabIndex = 0
        Me.lblSpeed.Text = "Speed"
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PGPSWDatabase, Me.MenuProcess, Me.DistanceCheckerToolStripMenuItem, Me.NewCameras, Me.MenuHelp, Me.CSVSettings})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(873, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PGPSWDatabase
        '
        Me.PGPSWDatabase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuWebsite, Me.ToolStripSeparator4, Me.MenuUnZipCamera, Me.MenuUnZipImage, Me.MenuUnZipAudio, Me.ToolStripSeparator6, Me.MenuUnZipAll})
        Me.PGPSWDatabase.Name = "PGPSWDatabase"
        Me.PGPSWDatabase.Size = New System.Drawing.Size(154, 20)
        Me.PGPSWDatabase.Text = "&PGPSW Database Options"
        Me.PGPSWDatabase.ToolTipText = "Download or Unzip PGPSW Database"
        '
        'MenuWebsite
        '
        Me.MenuWebsite.Name = "MenuWebsite"
        Me.MenuWebsite.Size = New System.Drawing.Size(216, 22)
        Me.MenuWebsite.Text = "&Download Database"
        Me.MenuWebsite.ToolTipText = "Visit PGPSW Website and download database"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(213, 6)
        '
        'MenuUnZipCamera
        '
        Me.MenuUnZipCamera.Name = "MenuUnZipCamera"
        Me.MenuUnZipCamera.Size = New System.Drawing.Size(216, 22)
        Me.MenuUnZipCamera.Text = "Unzip PGPSW Camera Files"
        '
        'MenuUnZipImage
        '
        Me.MenuUnZipImage.Name = "MenuUnZipImage"
        Me.MenuUnZipImage.Size = New System.Drawing.Size(216, 22)
        Me.MenuUnZipImage.Text = "Unzip PGPSW Image Files"
        '
        'MenuUnZipAudio
        '
        Me.MenuUnZipAudio.Name = "MenuUnZipAudio"
        Me.MenuUnZipAudio.Size = New System.Drawing.Size(216, 22)
        Me.MenuUnZipAudio.Text = "Unzip PGPSW Audio Files"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'MenuUnZipAll
        '
        Me.MenuUnZipAll.Name = "MenuUnZipAll"
        Me.MenuUnZipAll.Size = New System.Drawing.Size(216, 22)
        Me.MenuUnZipAll.Text = "&Unzip PGPSW Database"
        Me.MenuUnZipAll.ToolTipText = "Unzip a previously downloaded PGPSW Database"
        '
        'MenuProcess
        '
        Me.MenuProcess.Enabled = False
        Me.MenuProcess.Name = "MenuProcess"
        Me.MenuProcess.Size = New System.Drawing.Size(59, 20)
        Me.MenuProcess.Text = "&Process"
        Me.MenuProcess.ToolTipText = "Process CSV to GPX files"
        '
        'DistanceCheckerToolStripMenuItem
        '
        Me.DistanceCheckerToolStripMenuItem.Name = "DistanceCheckerToolStripMenuItem"
        Me.DistanceCheckerToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.DistanceCheckerToolStripMenuItem.Text = "Distance Checker"
        Me.DistanceCheckerToolStripMenuItem.ToolTipText = "Settings Calculator"
        '
        'NewCameras
        '
        Me.NewCameras.Name = "NewCameras"
        Me.NewCameras.Size = New System.Drawing.Size(92, 20)
        Me.NewCameras.Text = "New Cameras"
        '
        'MenuHelp
        '
        Me.MenuHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MenuHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Size = New System.Drawing.Size(44, 20)
        Me.MenuHelp.Text = "&Help"
        Me.MenuHelp.ToolTipText = "Help"
        '
        'CSVSettings
        '
        Me.CSVSettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CSVSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetWorkingDirectory, Me.ToolStripSeparator1, Me.ExtractCSVImages, Me.ExtractCSVAudio, Me.ToolStripSeparator3, Me.MenuSaveSettings, Me.MenuLoadSettings, Me.ToolStripSeparator2, Me.MenuResetDefaults})
        Me.CSVSettings.Name = "CSVSettings"
        Me.CSVSettings.Size = New System.Drawing.Size(124, 20)
        Me.CSVSettings.Text = "CSV to GPX Options"
        '
        'GetWorkingDirectory
        '
        Me.GetWorkingDirectory.Name = "GetWorkingDirectory"
        Me.GetWorkingDirectory.Size = New System.Drawing.Size(191, 22)
        Me.GetWorkingDirectory.Text = "Working Directory"
        Me.GetWorkingDirectory.ToolTipText = "Select Working Directory for Camera Files"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'ExtractCSVImages
        '
        Me.ExtractCSVImages.Name = "ExtractCSVImages"
        Me.ExtractCSVImages.Size = New System.Drawing.Size(191, 22)
        Me.ExtractCSVImages.Text = "Extract Default Images"
        '
        'ExtractCSVAudio
        '
        Me.ExtractCSVAudio.Name = "ExtractCSVAudio"
        Me.ExtractCSVAudio.Size = New System.Drawing.Size(191, 22)
        Me.ExtractCSVAudio.Text = "Extract Default Audio"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(188, 6)
        '
        'MenuSaveSettings
        '
        Me.MenuSaveSettings.Name = "MenuSaveSettings"
        Me.MenuSaveSettings.Size = New System.Drawing.Size(191, 22)
        Me.MenuSaveSettings.Text = "Save Settings"
        Me.MenuSaveSettings.ToolTipText = "Save Settings"
        '
        'MenuLoadSettings
        '
        Me.MenuLoadSettings.Name = "MenuLoadSettings"
        Me.MenuLoadSettings.Size = New System.Drawing.Size(191, 22)
        Me.MenuLoadSettings.Text = "Load Settings"
        Me.MenuLoadSettings.ToolTipText = "Load Settings"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'MenuResetDefaults
        '
        Me.MenuResetDefaults.Name = "MenuResetDefaults"
        Me.MenuResetDefaults.Size = New System.Drawing.Size(191, 22)
        Me.MenuResetDefaults.Text = "Reset to Defaults"
        Me.MenuResetDefaults.ToolTipText = "Reset to Default Settings"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusDefaults, Me.StatusZip, Me.StatusCSV, Me.StatusDuplicates})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 672)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(873, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.Stretch = False
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusDefaults
        '
        Me.StatusDefaults.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusDefaults.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.StatusDefaults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusDefaults.Margin = New System.Windows.Forms.Padding(0, 3, 1, 0)
        Me.StatusDefaults.Name = "StatusDefaults"
        Me.StatusDefaults.Padding = New System.Windows.Forms.Padding(4, 1, 4, 2)
        Me.StatusDefaults.Size = New System.Drawing.Size(428, 21)
        Me.StatusDefaults.Spring = True
        Me.StatusDefaults.Text = "Defaults Status"
        Me.StatusDefaults.ToolTipText = "Defaults Settings Loaded Status"
        '
        'StatusZip
        '
        Me.StatusZip.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusZip.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.StatusZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusZip.Margin = New System.Windows.Forms.Padding(0, 3, 1, 0)
        Me.StatusZip.Name = "StatusZip"
        Me.StatusZip.Padding = New System.Windows.Forms.Padding(4, 1, 4, 2)
        Me.StatusZip.Size = New System.Drawing.Size(213, 21)
        Me.StatusZip.Spring = True
        Me.StatusZip.Text = "Zip Status"
        Me.StatusZip.ToolTipText = "ZIP Found Status"
        Me.StatusZip.Visible = False
        '
        'StatusCSV
        '
        Me.StatusCSV.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusCSV.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.StatusCSV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusCSV.Margin = New System.Windows.Forms.Padding(0, 3, 1, 0)
        Me.StatusCSV.Name = "StatusCSV"
        Me.StatusCSV.Padding = New System.Windows.Forms.Padding(4, 1, 4, 2)
        Me.StatusCSV.Size = New System.Drawing.Size(428, 21)
        Me.StatusCSV.Spring = True
        Me.StatusCSV.Text = "CSV Status"
        Me.StatusCSV.ToolTipText = "CSV Files Found Status"
        '
        'StatusDuplicates
        '
        Me.StatusDuplicates.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusDuplicates.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.StatusDuplicates.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusDuplicates.Margin = New System.Windows.Forms.Padding(0, 3, 1, 0)
        Me.StatusDuplicates.Name = "StatusDuplicates"
        Me.StatusDuplicates.Padding = New System.Windows.Forms.Padding(4, 1, 4, 2)
        Me.StatusDuplicates.Size = New System.Drawing.Size(285, 21)
        Me.StatusDuplicates.Spring = True
        Me.StatusDuplicates.Text = "DupStatus"
        Me.StatusDuplicates.ToolTipText = "Adjacent Cameras Removal Status"
        Me.StatusDuplicates.Visible = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmGarmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 696)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ProximitySettings)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGarmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " CSV to GPX Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ProcessingStatus.ResumeLayout(False)
        Me.CamerasProcessed.ResumeLayout(False)
        Me.CamerasProcessed.PerformLayout()
        Me.ProcessingGroup.ResumeLayout(False)
        Me.GatsoGroup.ResumeLayout(False)
        Me.GatsoGroup.PerformLayout()
        Me.ProximitySettings.ResumeLayout(False)
        Me.ProximitySettings.PerformLayout()
        Me.RedLightGroup.ResumeLayout(False)
        Me.RedLightGroup.PerformLayout()
        Me.MobileGroup.ResumeLayout(False)
        Me.MobileGroup.PerformLayout()
        Me.SpecsGroup.ResumeLayout(False)
        Me.SpecsGroup.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
