<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SystemConfiguration = New CommandLink.CommandLink
        Me.PerformanceMonitor = New CommandLink.CommandLink
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ResourceMonitor = New CommandLink.CommandLink
        Me.OnScreenKeyBoard = New CommandLink.CommandLink
        Me.ProblemStepRecorder = New CommandLink.CommandLink
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.AddaDevice = New CommandLink.CommandLink
        Me.MSSupportDiagnosticTool = New CommandLink.CommandLink
        Me.SoundRecorder = New CommandLink.CommandLink
        Me.CommandLink7 = New CommandLink.CommandLink
        Me.CommandLink6 = New CommandLink.CommandLink
        Me.CommandLink8 = New CommandLink.CommandLink
        Me.CommandLink9 = New CommandLink.CommandLink
        Me.CommandLink10 = New CommandLink.CommandLink
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CreateSystemRepairDisk = New CommandLink.CommandLink
        Me.WindowsFaxandScan = New CommandLink.CommandLink
        Me.TaskScheduler = New CommandLink.CommandLink
        Me.SynchronizationManager = New CommandLink.CommandLink
        Me.SignatureVerification = New CommandLink.CommandLink
        Me.RemoteConnection = New CommandLink.CommandLink
        Me.RemoteAssistance = New CommandLink.CommandLink
        Me.NetworkSharedFolderWizard = New CommandLink.CommandLink
        Me.MobilityCenter = New CommandLink.CommandLink
        Me.MemoryDiagnostic = New CommandLink.CommandLink
        Me.IExpressWizard = New CommandLink.CommandLink
        Me.FileEncryptionWizard = New CommandLink.CommandLink
        Me.DriverVerifierManager = New CommandLink.CommandLink
        Me.DirectXDiagnostics = New CommandLink.CommandLink
        Me.CharacterMap = New CommandLink.CommandLink
        Me.CharacterEditor = New CommandLink.CommandLink
        Me.ChangeMonitorDPI = New CommandLink.CommandLink
        Me.BitLocker = New CommandLink.CommandLink
        Me.WindowsActivation = New CommandLink.CommandLink
        Me.UninstallPrograms = New CommandLink.CommandLink
        Me.UserAccountSettings = New CommandLink.CommandLink
        Me.SystemRestore = New CommandLink.CommandLink
        Me.PhoneDialer = New CommandLink.CommandLink
        Me.SystemBackup = New CommandLink.CommandLink
        Me.CheckDisk = New CommandLink.CommandLink
        Me.WindowsFirewall = New CommandLink.CommandLink
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SystemInformation = New CommandLink.CommandLink
        Me.DisplaySwitch = New CommandLink.CommandLink
        Me.ComputerManagement = New CommandLink.CommandLink
        Me.PresentationSettings = New CommandLink.CommandLink
        Me.SecurityPolicy = New CommandLink.CommandLink
        Me.SecurityCenter = New CommandLink.CommandLink
        Me.RegistryEditor = New CommandLink.CommandLink
        Me.MigrationManager = New CommandLink.CommandLink
        Me.ManagementConsole = New CommandLink.CommandLink
        Me.GroupPolicyEditor = New CommandLink.CommandLink
        Me.EventViewer = New CommandLink.CommandLink
        Me.EaseofAccessCenter = New CommandLink.CommandLink
        Me.DiskDefragmenter = New CommandLink.CommandLink
        Me.DiskCleanup = New CommandLink.CommandLink
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SystemConfiguration
        '
        Me.SystemConfiguration.DescriptionText = ""
        Me.SystemConfiguration.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemConfiguration.HeaderText = "System Configuration"
        Me.SystemConfiguration.Image = CType(resources.GetObject("SystemConfiguration.Image"), System.Drawing.Bitmap)
        Me.SystemConfiguration.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SystemConfiguration.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SystemConfiguration.Location = New System.Drawing.Point(255, 332)
        Me.SystemConfiguration.Name = "SystemConfiguration"
        Me.SystemConfiguration.Size = New System.Drawing.Size(213, 50)
        Me.SystemConfiguration.TabIndex = 17
        Me.SystemConfiguration.Text = "System Configuration: "
        Me.SystemConfiguration.UseVisualStyleBackColor = True
        '
        'PerformanceMonitor
        '
        Me.PerformanceMonitor.DescriptionText = ""
        Me.PerformanceMonitor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerformanceMonitor.HeaderText = "Performance Monitor"
        Me.PerformanceMonitor.Image = CType(resources.GetObject("PerformanceMonitor.Image"), System.Drawing.Bitmap)
        Me.PerformanceMonitor.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PerformanceMonitor.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.PerformanceMonitor.Location = New System.Drawing.Point(494, 253)
        Me.PerformanceMonitor.Name = "PerformanceMonitor"
        Me.PerformanceMonitor.Size = New System.Drawing.Size(213, 50)
        Me.PerformanceMonitor.TabIndex = 15
        Me.PerformanceMonitor.Text = "Performance Monitor: "
        Me.PerformanceMonitor.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 19)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(938, 311)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 364)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(946, 100)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Windows Access Panel v 1.0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(641, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Feedback and Support :"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(799, 52)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel3.TabIndex = 5
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Sample Publisher"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(426, 52)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(109, 16)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Sample Author"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(92, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(120, 16)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Sample Publisher"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(368, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Author :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Publisher :"
        '
        'ResourceMonitor
        '
        Me.ResourceMonitor.DescriptionText = ""
        Me.ResourceMonitor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResourceMonitor.HeaderText = "Resource Monitor"
        Me.ResourceMonitor.Image = CType(resources.GetObject("ResourceMonitor.Image"), System.Drawing.Bitmap)
        Me.ResourceMonitor.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ResourceMonitor.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.ResourceMonitor.Location = New System.Drawing.Point(255, 332)
        Me.ResourceMonitor.Name = "ResourceMonitor"
        Me.ResourceMonitor.Size = New System.Drawing.Size(213, 50)
        Me.ResourceMonitor.TabIndex = 18
        Me.ResourceMonitor.Text = "Resource Monitor: "
        Me.ResourceMonitor.UseVisualStyleBackColor = True
        '
        'OnScreenKeyBoard
        '
        Me.OnScreenKeyBoard.DescriptionText = ""
        Me.OnScreenKeyBoard.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnScreenKeyBoard.HeaderText = "On Screen KeyBoard"
        Me.OnScreenKeyBoard.Image = CType(resources.GetObject("OnScreenKeyBoard.Image"), System.Drawing.Bitmap)
        Me.OnScreenKeyBoard.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.OnScreenKeyBoard.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.OnScreenKeyBoard.Location = New System.Drawing.Point(255, 253)
        Me.OnScreenKeyBoard.Name = "OnScreenKeyBoard"
        Me.OnScreenKeyBoard.Size = New System.Drawing.Size(213, 50)
        Me.OnScreenKeyBoard.TabIndex = 14
        Me.OnScreenKeyBoard.Text = "On Screen KeyBoard: "
        Me.OnScreenKeyBoard.UseVisualStyleBackColor = True
        '
        'ProblemStepRecorder
        '
        Me.ProblemStepRecorder.DescriptionText = ""
        Me.ProblemStepRecorder.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProblemStepRecorder.HeaderText = "Problem Step Recorder"
        Me.ProblemStepRecorder.Image = CType(resources.GetObject("ProblemStepRecorder.Image"), System.Drawing.Bitmap)
        Me.ProblemStepRecorder.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ProblemStepRecorder.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.ProblemStepRecorder.Location = New System.Drawing.Point(733, 253)
        Me.ProblemStepRecorder.Name = "ProblemStepRecorder"
        Me.ProblemStepRecorder.Size = New System.Drawing.Size(213, 50)
        Me.ProblemStepRecorder.TabIndex = 16
        Me.ProblemStepRecorder.Text = "Problem Step Recorder: "
        Me.ProblemStepRecorder.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.RichTextBox1)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(969, 466)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "About        "
        '
        'AddaDevice
        '
        Me.AddaDevice.DescriptionText = ""
        Me.AddaDevice.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddaDevice.HeaderText = "Add a Device"
        Me.AddaDevice.Image = CType(resources.GetObject("AddaDevice.Image"), System.Drawing.Bitmap)
        Me.AddaDevice.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.AddaDevice.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.AddaDevice.Location = New System.Drawing.Point(16, 16)
        Me.AddaDevice.Name = "AddaDevice"
        Me.AddaDevice.Size = New System.Drawing.Size(213, 50)
        Me.AddaDevice.TabIndex = 1
        Me.AddaDevice.Text = "Add a Device: "
        Me.AddaDevice.UseVisualStyleBackColor = True
        '
        'MSSupportDiagnosticTool
        '
        Me.MSSupportDiagnosticTool.DescriptionText = ""
        Me.MSSupportDiagnosticTool.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSSupportDiagnosticTool.HeaderText = "MS Support Diagnostic"
        Me.MSSupportDiagnosticTool.Image = CType(resources.GetObject("MSSupportDiagnosticTool.Image"), System.Drawing.Bitmap)
        Me.MSSupportDiagnosticTool.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MSSupportDiagnosticTool.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.MSSupportDiagnosticTool.Location = New System.Drawing.Point(733, 174)
        Me.MSSupportDiagnosticTool.Name = "MSSupportDiagnosticTool"
        Me.MSSupportDiagnosticTool.Size = New System.Drawing.Size(213, 50)
        Me.MSSupportDiagnosticTool.TabIndex = 12
        Me.MSSupportDiagnosticTool.Text = "MS Support Diagnostic: "
        Me.MSSupportDiagnosticTool.UseVisualStyleBackColor = True
        '
        'SoundRecorder
        '
        Me.SoundRecorder.DescriptionText = ""
        Me.SoundRecorder.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundRecorder.HeaderText = "Sound Recorder"
        Me.SoundRecorder.Image = CType(resources.GetObject("SoundRecorder.Image"), System.Drawing.Bitmap)
        Me.SoundRecorder.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SoundRecorder.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SoundRecorder.Location = New System.Drawing.Point(16, 411)
        Me.SoundRecorder.Name = "SoundRecorder"
        Me.SoundRecorder.Size = New System.Drawing.Size(213, 50)
        Me.SoundRecorder.TabIndex = 21
        Me.SoundRecorder.Text = "Sound Recorder: "
        Me.SoundRecorder.UseVisualStyleBackColor = True
        '
        'CommandLink7
        '
        Me.CommandLink7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLink7.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CommandLink7.Location = New System.Drawing.Point(655, 16)
        Me.CommandLink7.Name = "CommandLink7"
        Me.CommandLink7.Size = New System.Drawing.Size(188, 50)
        Me.CommandLink7.TabIndex = 3
        Me.CommandLink7.Text = "Header Text: Description"
        Me.CommandLink7.UseVisualStyleBackColor = True
        '
        'CommandLink6
        '
        Me.CommandLink6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLink6.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CommandLink6.Location = New System.Drawing.Point(868, 16)
        Me.CommandLink6.Name = "CommandLink6"
        Me.CommandLink6.Size = New System.Drawing.Size(188, 50)
        Me.CommandLink6.TabIndex = 4
        Me.CommandLink6.Text = "Header Text: Description"
        Me.CommandLink6.UseVisualStyleBackColor = True
        '
        'CommandLink8
        '
        Me.CommandLink8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLink8.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CommandLink8.Location = New System.Drawing.Point(442, 16)
        Me.CommandLink8.Name = "CommandLink8"
        Me.CommandLink8.Size = New System.Drawing.Size(188, 50)
        Me.CommandLink8.TabIndex = 2
        Me.CommandLink8.Text = "Header Text: Description"
        Me.CommandLink8.UseVisualStyleBackColor = True
        '
        'CommandLink9
        '
        Me.CommandLink9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLink9.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CommandLink9.Location = New System.Drawing.Point(229, 16)
        Me.CommandLink9.Name = "CommandLink9"
        Me.CommandLink9.Size = New System.Drawing.Size(188, 50)
        Me.CommandLink9.TabIndex = 1
        Me.CommandLink9.Text = "Header Text: Description"
        Me.CommandLink9.UseVisualStyleBackColor = True
        '
        'CommandLink10
        '
        Me.CommandLink10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandLink10.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CommandLink10.Location = New System.Drawing.Point(16, 16)
        Me.CommandLink10.Name = "CommandLink10"
        Me.CommandLink10.Size = New System.Drawing.Size(188, 50)
        Me.CommandLink10.TabIndex = 0
        Me.CommandLink10.Text = "Header Text: Description"
        Me.CommandLink10.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.PerformanceMonitor)
        Me.TabPage2.Controls.Add(Me.ResourceMonitor)
        Me.TabPage2.Controls.Add(Me.OnScreenKeyBoard)
        Me.TabPage2.Controls.Add(Me.ProblemStepRecorder)
        Me.TabPage2.Controls.Add(Me.AddaDevice)
        Me.TabPage2.Controls.Add(Me.MSSupportDiagnosticTool)
        Me.TabPage2.Controls.Add(Me.SoundRecorder)
        Me.TabPage2.Controls.Add(Me.CreateSystemRepairDisk)
        Me.TabPage2.Controls.Add(Me.WindowsFaxandScan)
        Me.TabPage2.Controls.Add(Me.TaskScheduler)
        Me.TabPage2.Controls.Add(Me.SynchronizationManager)
        Me.TabPage2.Controls.Add(Me.SignatureVerification)
        Me.TabPage2.Controls.Add(Me.RemoteConnection)
        Me.TabPage2.Controls.Add(Me.RemoteAssistance)
        Me.TabPage2.Controls.Add(Me.NetworkSharedFolderWizard)
        Me.TabPage2.Controls.Add(Me.MobilityCenter)
        Me.TabPage2.Controls.Add(Me.MemoryDiagnostic)
        Me.TabPage2.Controls.Add(Me.IExpressWizard)
        Me.TabPage2.Controls.Add(Me.FileEncryptionWizard)
        Me.TabPage2.Controls.Add(Me.DriverVerifierManager)
        Me.TabPage2.Controls.Add(Me.DirectXDiagnostics)
        Me.TabPage2.Controls.Add(Me.CharacterMap)
        Me.TabPage2.Controls.Add(Me.CharacterEditor)
        Me.TabPage2.Controls.Add(Me.ChangeMonitorDPI)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(969, 466)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Advanced     "
        '
        'CreateSystemRepairDisk
        '
        Me.CreateSystemRepairDisk.DescriptionText = ""
        Me.CreateSystemRepairDisk.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateSystemRepairDisk.HeaderText = "Create Repair Disc"
        Me.CreateSystemRepairDisk.Image = CType(resources.GetObject("CreateSystemRepairDisk.Image"), System.Drawing.Bitmap)
        Me.CreateSystemRepairDisk.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CreateSystemRepairDisk.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CreateSystemRepairDisk.Location = New System.Drawing.Point(16, 95)
        Me.CreateSystemRepairDisk.Name = "CreateSystemRepairDisk"
        Me.CreateSystemRepairDisk.Size = New System.Drawing.Size(213, 50)
        Me.CreateSystemRepairDisk.TabIndex = 5
        Me.CreateSystemRepairDisk.Text = "Create Repair Disc: "
        Me.CreateSystemRepairDisk.UseVisualStyleBackColor = True
        '
        'WindowsFaxandScan
        '
        Me.WindowsFaxandScan.DescriptionText = ""
        Me.WindowsFaxandScan.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsFaxandScan.HeaderText = "Windows Fax and Scan"
        Me.WindowsFaxandScan.Image = CType(resources.GetObject("WindowsFaxandScan.Image"), System.Drawing.Bitmap)
        Me.WindowsFaxandScan.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.WindowsFaxandScan.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.WindowsFaxandScan.Location = New System.Drawing.Point(733, 411)
        Me.WindowsFaxandScan.Name = "WindowsFaxandScan"
        Me.WindowsFaxandScan.Size = New System.Drawing.Size(213, 50)
        Me.WindowsFaxandScan.TabIndex = 24
        Me.WindowsFaxandScan.Text = "Windows Fax and Scan: "
        Me.WindowsFaxandScan.UseVisualStyleBackColor = True
        '
        'TaskScheduler
        '
        Me.TaskScheduler.DescriptionText = ""
        Me.TaskScheduler.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaskScheduler.HeaderText = "Task Scheduler"
        Me.TaskScheduler.Image = CType(resources.GetObject("TaskScheduler.Image"), System.Drawing.Bitmap)
        Me.TaskScheduler.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.TaskScheduler.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.TaskScheduler.Location = New System.Drawing.Point(494, 411)
        Me.TaskScheduler.Name = "TaskScheduler"
        Me.TaskScheduler.Size = New System.Drawing.Size(213, 50)
        Me.TaskScheduler.TabIndex = 23
        Me.TaskScheduler.Text = "Task Scheduler: "
        Me.TaskScheduler.UseVisualStyleBackColor = True
        '
        'SynchronizationManager
        '
        Me.SynchronizationManager.DescriptionText = ""
        Me.SynchronizationManager.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SynchronizationManager.HeaderText = "Synchronization Manager"
        Me.SynchronizationManager.Image = CType(resources.GetObject("SynchronizationManager.Image"), System.Drawing.Bitmap)
        Me.SynchronizationManager.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SynchronizationManager.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SynchronizationManager.Location = New System.Drawing.Point(255, 411)
        Me.SynchronizationManager.Name = "SynchronizationManager"
        Me.SynchronizationManager.Size = New System.Drawing.Size(213, 50)
        Me.SynchronizationManager.TabIndex = 22
        Me.SynchronizationManager.Text = "Synchronization Manager: "
        Me.SynchronizationManager.UseVisualStyleBackColor = True
        '
        'SignatureVerification
        '
        Me.SignatureVerification.DescriptionText = ""
        Me.SignatureVerification.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignatureVerification.HeaderText = "Signature Verification"
        Me.SignatureVerification.Image = CType(resources.GetObject("SignatureVerification.Image"), System.Drawing.Bitmap)
        Me.SignatureVerification.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SignatureVerification.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SignatureVerification.Location = New System.Drawing.Point(733, 332)
        Me.SignatureVerification.Name = "SignatureVerification"
        Me.SignatureVerification.Size = New System.Drawing.Size(213, 50)
        Me.SignatureVerification.TabIndex = 20
        Me.SignatureVerification.Text = "Signature Verification: "
        Me.SignatureVerification.UseVisualStyleBackColor = True
        '
        'RemoteConnection
        '
        Me.RemoteConnection.DescriptionText = ""
        Me.RemoteConnection.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteConnection.HeaderText = "Remote Connection"
        Me.RemoteConnection.Image = CType(resources.GetObject("RemoteConnection.Image"), System.Drawing.Bitmap)
        Me.RemoteConnection.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.RemoteConnection.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.RemoteConnection.Location = New System.Drawing.Point(494, 332)
        Me.RemoteConnection.Name = "RemoteConnection"
        Me.RemoteConnection.Size = New System.Drawing.Size(213, 50)
        Me.RemoteConnection.TabIndex = 19
        Me.RemoteConnection.Text = "Remote Connection: "
        Me.RemoteConnection.UseVisualStyleBackColor = True
        '
        'RemoteAssistance
        '
        Me.RemoteAssistance.DescriptionText = ""
        Me.RemoteAssistance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteAssistance.HeaderText = "Remote Assistance"
        Me.RemoteAssistance.Image = CType(resources.GetObject("RemoteAssistance.Image"), System.Drawing.Bitmap)
        Me.RemoteAssistance.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.RemoteAssistance.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.RemoteAssistance.Location = New System.Drawing.Point(16, 332)
        Me.RemoteAssistance.Name = "RemoteAssistance"
        Me.RemoteAssistance.Size = New System.Drawing.Size(213, 50)
        Me.RemoteAssistance.TabIndex = 17
        Me.RemoteAssistance.Text = "Remote Assistance: "
        Me.RemoteAssistance.UseVisualStyleBackColor = True
        '
        'NetworkSharedFolderWizard
        '
        Me.NetworkSharedFolderWizard.DescriptionText = ""
        Me.NetworkSharedFolderWizard.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetworkSharedFolderWizard.HeaderText = "Network Shared Folder "
        Me.NetworkSharedFolderWizard.Image = CType(resources.GetObject("NetworkSharedFolderWizard.Image"), System.Drawing.Bitmap)
        Me.NetworkSharedFolderWizard.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.NetworkSharedFolderWizard.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.NetworkSharedFolderWizard.Location = New System.Drawing.Point(16, 253)
        Me.NetworkSharedFolderWizard.Name = "NetworkSharedFolderWizard"
        Me.NetworkSharedFolderWizard.Size = New System.Drawing.Size(213, 50)
        Me.NetworkSharedFolderWizard.TabIndex = 13
        Me.NetworkSharedFolderWizard.Text = "Network Shared Folder : "
        Me.NetworkSharedFolderWizard.UseVisualStyleBackColor = True
        '
        'MobilityCenter
        '
        Me.MobilityCenter.DescriptionText = ""
        Me.MobilityCenter.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilityCenter.HeaderText = "Mobility Center"
        Me.MobilityCenter.Image = CType(resources.GetObject("MobilityCenter.Image"), System.Drawing.Bitmap)
        Me.MobilityCenter.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MobilityCenter.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.MobilityCenter.Location = New System.Drawing.Point(494, 174)
        Me.MobilityCenter.Name = "MobilityCenter"
        Me.MobilityCenter.Size = New System.Drawing.Size(213, 50)
        Me.MobilityCenter.TabIndex = 11
        Me.MobilityCenter.Text = "Mobility Center: "
        Me.MobilityCenter.UseVisualStyleBackColor = True
        '
        'MemoryDiagnostic
        '
        Me.MemoryDiagnostic.DescriptionText = ""
        Me.MemoryDiagnostic.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoryDiagnostic.HeaderText = "Memory Diagnostics"
        Me.MemoryDiagnostic.Image = CType(resources.GetObject("MemoryDiagnostic.Image"), System.Drawing.Bitmap)
        Me.MemoryDiagnostic.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MemoryDiagnostic.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.MemoryDiagnostic.Location = New System.Drawing.Point(255, 174)
        Me.MemoryDiagnostic.Name = "MemoryDiagnostic"
        Me.MemoryDiagnostic.Size = New System.Drawing.Size(213, 50)
        Me.MemoryDiagnostic.TabIndex = 10
        Me.MemoryDiagnostic.Text = "Memory Diagnostics: "
        Me.MemoryDiagnostic.UseVisualStyleBackColor = True
        '
        'IExpressWizard
        '
        Me.IExpressWizard.DescriptionText = ""
        Me.IExpressWizard.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IExpressWizard.HeaderText = "IExpress Wizard"
        Me.IExpressWizard.Image = CType(resources.GetObject("IExpressWizard.Image"), System.Drawing.Bitmap)
        Me.IExpressWizard.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.IExpressWizard.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.IExpressWizard.Location = New System.Drawing.Point(16, 174)
        Me.IExpressWizard.Name = "IExpressWizard"
        Me.IExpressWizard.Size = New System.Drawing.Size(213, 50)
        Me.IExpressWizard.TabIndex = 9
        Me.IExpressWizard.Text = "IExpress Wizard: "
        Me.IExpressWizard.UseVisualStyleBackColor = True
        '
        'FileEncryptionWizard
        '
        Me.FileEncryptionWizard.DescriptionText = ""
        Me.FileEncryptionWizard.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileEncryptionWizard.HeaderText = "File Encryption Wizard"
        Me.FileEncryptionWizard.Image = CType(resources.GetObject("FileEncryptionWizard.Image"), System.Drawing.Bitmap)
        Me.FileEncryptionWizard.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.FileEncryptionWizard.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.FileEncryptionWizard.Location = New System.Drawing.Point(733, 95)
        Me.FileEncryptionWizard.Name = "FileEncryptionWizard"
        Me.FileEncryptionWizard.Size = New System.Drawing.Size(213, 50)
        Me.FileEncryptionWizard.TabIndex = 8
        Me.FileEncryptionWizard.Text = "File Encryption Wizard: "
        Me.FileEncryptionWizard.UseVisualStyleBackColor = True
        '
        'DriverVerifierManager
        '
        Me.DriverVerifierManager.DescriptionText = ""
        Me.DriverVerifierManager.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverVerifierManager.HeaderText = "Driver Verifier Manager"
        Me.DriverVerifierManager.Image = CType(resources.GetObject("DriverVerifierManager.Image"), System.Drawing.Bitmap)
        Me.DriverVerifierManager.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DriverVerifierManager.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.DriverVerifierManager.Location = New System.Drawing.Point(494, 95)
        Me.DriverVerifierManager.Name = "DriverVerifierManager"
        Me.DriverVerifierManager.Size = New System.Drawing.Size(213, 50)
        Me.DriverVerifierManager.TabIndex = 7
        Me.DriverVerifierManager.Text = "Driver Verifier Manager: "
        Me.DriverVerifierManager.UseVisualStyleBackColor = True
        '
        'DirectXDiagnostics
        '
        Me.DirectXDiagnostics.DescriptionText = ""
        Me.DirectXDiagnostics.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectXDiagnostics.HeaderText = "DirectX Diagnostics"
        Me.DirectXDiagnostics.Image = CType(resources.GetObject("DirectXDiagnostics.Image"), System.Drawing.Bitmap)
        Me.DirectXDiagnostics.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DirectXDiagnostics.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.DirectXDiagnostics.Location = New System.Drawing.Point(255, 95)
        Me.DirectXDiagnostics.Name = "DirectXDiagnostics"
        Me.DirectXDiagnostics.Size = New System.Drawing.Size(213, 50)
        Me.DirectXDiagnostics.TabIndex = 6
        Me.DirectXDiagnostics.Text = "DirectX Diagnostics: "
        Me.DirectXDiagnostics.UseVisualStyleBackColor = True
        '
        'CharacterMap
        '
        Me.CharacterMap.DescriptionText = ""
        Me.CharacterMap.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CharacterMap.HeaderText = "Character Map"
        Me.CharacterMap.Image = CType(resources.GetObject("CharacterMap.Image"), System.Drawing.Bitmap)
        Me.CharacterMap.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CharacterMap.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CharacterMap.Location = New System.Drawing.Point(733, 16)
        Me.CharacterMap.Name = "CharacterMap"
        Me.CharacterMap.Size = New System.Drawing.Size(213, 50)
        Me.CharacterMap.TabIndex = 4
        Me.CharacterMap.Text = "Character Map: "
        Me.CharacterMap.UseVisualStyleBackColor = True
        '
        'CharacterEditor
        '
        Me.CharacterEditor.DescriptionText = ""
        Me.CharacterEditor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CharacterEditor.HeaderText = "Character Editor"
        Me.CharacterEditor.Image = CType(resources.GetObject("CharacterEditor.Image"), System.Drawing.Bitmap)
        Me.CharacterEditor.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CharacterEditor.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CharacterEditor.Location = New System.Drawing.Point(494, 16)
        Me.CharacterEditor.Name = "CharacterEditor"
        Me.CharacterEditor.Size = New System.Drawing.Size(213, 50)
        Me.CharacterEditor.TabIndex = 3
        Me.CharacterEditor.Text = "Character Editor: "
        Me.CharacterEditor.UseVisualStyleBackColor = True
        '
        'ChangeMonitorDPI
        '
        Me.ChangeMonitorDPI.DescriptionText = ""
        Me.ChangeMonitorDPI.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeMonitorDPI.HeaderText = "Change Monitor DPI"
        Me.ChangeMonitorDPI.Image = CType(resources.GetObject("ChangeMonitorDPI.Image"), System.Drawing.Bitmap)
        Me.ChangeMonitorDPI.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ChangeMonitorDPI.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.ChangeMonitorDPI.Location = New System.Drawing.Point(255, 16)
        Me.ChangeMonitorDPI.Name = "ChangeMonitorDPI"
        Me.ChangeMonitorDPI.Size = New System.Drawing.Size(213, 50)
        Me.ChangeMonitorDPI.TabIndex = 2
        Me.ChangeMonitorDPI.Text = "Change Monitor DPI: "
        Me.ChangeMonitorDPI.UseVisualStyleBackColor = True
        '
        'BitLocker
        '
        Me.BitLocker.DescriptionText = ""
        Me.BitLocker.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitLocker.HeaderText = "Bit Locker"
        Me.BitLocker.Image = CType(resources.GetObject("BitLocker.Image"), System.Drawing.Bitmap)
        Me.BitLocker.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BitLocker.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.BitLocker.Location = New System.Drawing.Point(16, 16)
        Me.BitLocker.Name = "BitLocker"
        Me.BitLocker.Size = New System.Drawing.Size(213, 50)
        Me.BitLocker.TabIndex = 0
        Me.BitLocker.Text = "Bit Locker: "
        Me.BitLocker.UseVisualStyleBackColor = True
        '
        'WindowsActivation
        '
        Me.WindowsActivation.DescriptionText = ""
        Me.WindowsActivation.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsActivation.HeaderText = "Windows Activation"
        Me.WindowsActivation.Image = CType(resources.GetObject("WindowsActivation.Image"), System.Drawing.Bitmap)
        Me.WindowsActivation.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.WindowsActivation.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.WindowsActivation.Location = New System.Drawing.Point(494, 411)
        Me.WindowsActivation.Name = "WindowsActivation"
        Me.WindowsActivation.Size = New System.Drawing.Size(213, 50)
        Me.WindowsActivation.TabIndex = 22
        Me.WindowsActivation.Text = "Windows Activation: "
        Me.WindowsActivation.UseVisualStyleBackColor = True
        '
        'UninstallPrograms
        '
        Me.UninstallPrograms.DescriptionText = ""
        Me.UninstallPrograms.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UninstallPrograms.HeaderText = "Uninstall Programs"
        Me.UninstallPrograms.Image = CType(resources.GetObject("UninstallPrograms.Image"), System.Drawing.Bitmap)
        Me.UninstallPrograms.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.UninstallPrograms.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.UninstallPrograms.Location = New System.Drawing.Point(255, 411)
        Me.UninstallPrograms.Name = "UninstallPrograms"
        Me.UninstallPrograms.Size = New System.Drawing.Size(213, 50)
        Me.UninstallPrograms.TabIndex = 21
        Me.UninstallPrograms.Text = "Uninstall Programs: "
        Me.UninstallPrograms.UseVisualStyleBackColor = True
        '
        'UserAccountSettings
        '
        Me.UserAccountSettings.DescriptionText = ""
        Me.UserAccountSettings.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAccountSettings.HeaderText = "UAC Settings"
        Me.UserAccountSettings.Image = CType(resources.GetObject("UserAccountSettings.Image"), System.Drawing.Bitmap)
        Me.UserAccountSettings.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.UserAccountSettings.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.UserAccountSettings.Location = New System.Drawing.Point(16, 411)
        Me.UserAccountSettings.Name = "UserAccountSettings"
        Me.UserAccountSettings.Size = New System.Drawing.Size(213, 50)
        Me.UserAccountSettings.TabIndex = 20
        Me.UserAccountSettings.Text = "UAC Settings: "
        Me.UserAccountSettings.UseVisualStyleBackColor = True
        '
        'SystemRestore
        '
        Me.SystemRestore.DescriptionText = ""
        Me.SystemRestore.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemRestore.HeaderText = "System Restore"
        Me.SystemRestore.Image = CType(resources.GetObject("SystemRestore.Image"), System.Drawing.Bitmap)
        Me.SystemRestore.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SystemRestore.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SystemRestore.Location = New System.Drawing.Point(733, 332)
        Me.SystemRestore.Name = "SystemRestore"
        Me.SystemRestore.Size = New System.Drawing.Size(213, 50)
        Me.SystemRestore.TabIndex = 19
        Me.SystemRestore.Text = "System Restore: "
        Me.SystemRestore.UseVisualStyleBackColor = True
        '
        'PhoneDialer
        '
        Me.PhoneDialer.DescriptionText = ""
        Me.PhoneDialer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneDialer.HeaderText = "Phone Dialer"
        Me.PhoneDialer.Image = CType(resources.GetObject("PhoneDialer.Image"), System.Drawing.Bitmap)
        Me.PhoneDialer.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PhoneDialer.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.PhoneDialer.Location = New System.Drawing.Point(733, 174)
        Me.PhoneDialer.Name = "PhoneDialer"
        Me.PhoneDialer.Size = New System.Drawing.Size(213, 50)
        Me.PhoneDialer.TabIndex = 11
        Me.PhoneDialer.Text = "Phone Dialer: "
        Me.PhoneDialer.UseVisualStyleBackColor = True
        '
        'SystemBackup
        '
        Me.SystemBackup.DescriptionText = ""
        Me.SystemBackup.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemBackup.HeaderText = "System Backup"
        Me.SystemBackup.Image = CType(resources.GetObject("SystemBackup.Image"), System.Drawing.Bitmap)
        Me.SystemBackup.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SystemBackup.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SystemBackup.Location = New System.Drawing.Point(733, 253)
        Me.SystemBackup.Name = "SystemBackup"
        Me.SystemBackup.Size = New System.Drawing.Size(213, 50)
        Me.SystemBackup.TabIndex = 15
        Me.SystemBackup.Text = "System Backup: "
        Me.SystemBackup.UseVisualStyleBackColor = True
        '
        'CheckDisk
        '
        Me.CheckDisk.DescriptionText = ""
        Me.CheckDisk.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDisk.HeaderText = "Check Disk"
        Me.CheckDisk.Image = CType(resources.GetObject("CheckDisk.Image"), System.Drawing.Bitmap)
        Me.CheckDisk.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CheckDisk.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.CheckDisk.Location = New System.Drawing.Point(255, 16)
        Me.CheckDisk.Name = "CheckDisk"
        Me.CheckDisk.Size = New System.Drawing.Size(213, 50)
        Me.CheckDisk.TabIndex = 1
        Me.CheckDisk.Text = "Check Disk: "
        Me.CheckDisk.UseVisualStyleBackColor = True
        '
        'WindowsFirewall
        '
        Me.WindowsFirewall.DescriptionText = ""
        Me.WindowsFirewall.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsFirewall.HeaderText = "Windows Firewall"
        Me.WindowsFirewall.Image = CType(resources.GetObject("WindowsFirewall.Image"), System.Drawing.Bitmap)
        Me.WindowsFirewall.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.WindowsFirewall.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.WindowsFirewall.Location = New System.Drawing.Point(733, 411)
        Me.WindowsFirewall.Name = "WindowsFirewall"
        Me.WindowsFirewall.Size = New System.Drawing.Size(213, 50)
        Me.WindowsFirewall.TabIndex = 23
        Me.WindowsFirewall.Text = "Windows Firewall: "
        Me.WindowsFirewall.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.SystemInformation)
        Me.TabPage1.Controls.Add(Me.SystemConfiguration)
        Me.TabPage1.Controls.Add(Me.DisplaySwitch)
        Me.TabPage1.Controls.Add(Me.ComputerManagement)
        Me.TabPage1.Controls.Add(Me.PresentationSettings)
        Me.TabPage1.Controls.Add(Me.WindowsFirewall)
        Me.TabPage1.Controls.Add(Me.WindowsActivation)
        Me.TabPage1.Controls.Add(Me.UninstallPrograms)
        Me.TabPage1.Controls.Add(Me.UserAccountSettings)
        Me.TabPage1.Controls.Add(Me.SystemRestore)
        Me.TabPage1.Controls.Add(Me.PhoneDialer)
        Me.TabPage1.Controls.Add(Me.SystemBackup)
        Me.TabPage1.Controls.Add(Me.SecurityPolicy)
        Me.TabPage1.Controls.Add(Me.SecurityCenter)
        Me.TabPage1.Controls.Add(Me.RegistryEditor)
        Me.TabPage1.Controls.Add(Me.MigrationManager)
        Me.TabPage1.Controls.Add(Me.ManagementConsole)
        Me.TabPage1.Controls.Add(Me.GroupPolicyEditor)
        Me.TabPage1.Controls.Add(Me.EventViewer)
        Me.TabPage1.Controls.Add(Me.EaseofAccessCenter)
        Me.TabPage1.Controls.Add(Me.DiskDefragmenter)
        Me.TabPage1.Controls.Add(Me.DiskCleanup)
        Me.TabPage1.Controls.Add(Me.CheckDisk)
        Me.TabPage1.Controls.Add(Me.BitLocker)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(969, 466)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Basic        "
        '
        'SystemInformation
        '
        Me.SystemInformation.DescriptionText = ""
        Me.SystemInformation.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemInformation.HeaderText = "System Information"
        Me.SystemInformation.Image = CType(resources.GetObject("SystemInformation.Image"), System.Drawing.Bitmap)
        Me.SystemInformation.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SystemInformation.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SystemInformation.Location = New System.Drawing.Point(494, 333)
        Me.SystemInformation.Name = "SystemInformation"
        Me.SystemInformation.Size = New System.Drawing.Size(213, 50)
        Me.SystemInformation.TabIndex = 18
        Me.SystemInformation.Text = "System Information: "
        Me.SystemInformation.UseVisualStyleBackColor = True
        '
        'DisplaySwitch
        '
        Me.DisplaySwitch.DescriptionText = ""
        Me.DisplaySwitch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplaySwitch.HeaderText = "Display Switch"
        Me.DisplaySwitch.Image = CType(resources.GetObject("DisplaySwitch.Image"), System.Drawing.Bitmap)
        Me.DisplaySwitch.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DisplaySwitch.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.DisplaySwitch.Location = New System.Drawing.Point(255, 95)
        Me.DisplaySwitch.Name = "DisplaySwitch"
        Me.DisplaySwitch.Size = New System.Drawing.Size(213, 50)
        Me.DisplaySwitch.TabIndex = 5
        Me.DisplaySwitch.Text = "Display Switch: "
        Me.DisplaySwitch.UseVisualStyleBackColor = True
        '
        'ComputerManagement
        '
        Me.ComputerManagement.DescriptionText = ""
        Me.ComputerManagement.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComputerManagement.HeaderText = "Computer Management"
        Me.ComputerManagement.Image = CType(resources.GetObject("ComputerManagement.Image"), System.Drawing.Bitmap)
        Me.ComputerManagement.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ComputerManagement.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.ComputerManagement.Location = New System.Drawing.Point(494, 16)
        Me.ComputerManagement.Name = "ComputerManagement"
        Me.ComputerManagement.Size = New System.Drawing.Size(213, 50)
        Me.ComputerManagement.TabIndex = 2
        Me.ComputerManagement.Text = "Computer Management: "
        Me.ComputerManagement.UseVisualStyleBackColor = True
        '
        'PresentationSettings
        '
        Me.PresentationSettings.DescriptionText = ""
        Me.PresentationSettings.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentationSettings.HeaderText = "Presentation Settings"
        Me.PresentationSettings.Image = CType(resources.GetObject("PresentationSettings.Image"), System.Drawing.Bitmap)
        Me.PresentationSettings.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PresentationSettings.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.PresentationSettings.Location = New System.Drawing.Point(16, 253)
        Me.PresentationSettings.Name = "PresentationSettings"
        Me.PresentationSettings.Size = New System.Drawing.Size(213, 50)
        Me.PresentationSettings.TabIndex = 12
        Me.PresentationSettings.Text = "Presentation Settings: "
        Me.PresentationSettings.UseVisualStyleBackColor = True
        '
        'SecurityPolicy
        '
        Me.SecurityPolicy.DescriptionText = ""
        Me.SecurityPolicy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityPolicy.HeaderText = "Security Policy"
        Me.SecurityPolicy.Image = CType(resources.GetObject("SecurityPolicy.Image"), System.Drawing.Bitmap)
        Me.SecurityPolicy.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SecurityPolicy.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SecurityPolicy.Location = New System.Drawing.Point(494, 253)
        Me.SecurityPolicy.Name = "SecurityPolicy"
        Me.SecurityPolicy.Size = New System.Drawing.Size(213, 50)
        Me.SecurityPolicy.TabIndex = 14
        Me.SecurityPolicy.Text = "Security Policy: "
        Me.SecurityPolicy.UseVisualStyleBackColor = True
        '
        'SecurityCenter
        '
        Me.SecurityCenter.DescriptionText = ""
        Me.SecurityCenter.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityCenter.HeaderText = "Security Center"
        Me.SecurityCenter.Image = CType(resources.GetObject("SecurityCenter.Image"), System.Drawing.Bitmap)
        Me.SecurityCenter.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SecurityCenter.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.SecurityCenter.Location = New System.Drawing.Point(16, 332)
        Me.SecurityCenter.Name = "SecurityCenter"
        Me.SecurityCenter.Size = New System.Drawing.Size(213, 50)
        Me.SecurityCenter.TabIndex = 16
        Me.SecurityCenter.Text = "Security Center: "
        Me.SecurityCenter.UseVisualStyleBackColor = True
        '
        'RegistryEditor
        '
        Me.RegistryEditor.DescriptionText = ""
        Me.RegistryEditor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistryEditor.HeaderText = "Registry Editor"
        Me.RegistryEditor.Image = CType(resources.GetObject("RegistryEditor.Image"), System.Drawing.Bitmap)
        Me.RegistryEditor.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.RegistryEditor.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.RegistryEditor.Location = New System.Drawing.Point(255, 253)
        Me.RegistryEditor.Name = "RegistryEditor"
        Me.RegistryEditor.Size = New System.Drawing.Size(213, 50)
        Me.RegistryEditor.TabIndex = 13
        Me.RegistryEditor.Text = "Registry Editor: "
        Me.RegistryEditor.UseVisualStyleBackColor = True
        '
        'MigrationManager
        '
        Me.MigrationManager.DescriptionText = ""
        Me.MigrationManager.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MigrationManager.HeaderText = "Migration Manager"
        Me.MigrationManager.Image = CType(resources.GetObject("MigrationManager.Image"), System.Drawing.Bitmap)
        Me.MigrationManager.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MigrationManager.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.MigrationManager.Location = New System.Drawing.Point(494, 174)
        Me.MigrationManager.Name = "MigrationManager"
        Me.MigrationManager.Size = New System.Drawing.Size(213, 50)
        Me.MigrationManager.TabIndex = 10
        Me.MigrationManager.Text = "Migration Manager: "
        Me.MigrationManager.UseVisualStyleBackColor = True
        '
        'ManagementConsole
        '
        Me.ManagementConsole.DescriptionText = ""
        Me.ManagementConsole.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementConsole.HeaderText = "Management Console"
        Me.ManagementConsole.Image = CType(resources.GetObject("ManagementConsole.Image"), System.Drawing.Bitmap)
        Me.ManagementConsole.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ManagementConsole.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.ManagementConsole.Location = New System.Drawing.Point(255, 174)
        Me.ManagementConsole.Name = "ManagementConsole"
        Me.ManagementConsole.Size = New System.Drawing.Size(213, 50)
        Me.ManagementConsole.TabIndex = 9
        Me.ManagementConsole.Text = "Management Console: "
        Me.ManagementConsole.UseVisualStyleBackColor = True
        '
        'GroupPolicyEditor
        '
        Me.GroupPolicyEditor.DescriptionText = ""
        Me.GroupPolicyEditor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPolicyEditor.HeaderText = "Group Policy Editor"
        Me.GroupPolicyEditor.Image = CType(resources.GetObject("GroupPolicyEditor.Image"), System.Drawing.Bitmap)
        Me.GroupPolicyEditor.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.GroupPolicyEditor.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.GroupPolicyEditor.Location = New System.Drawing.Point(16, 174)
        Me.GroupPolicyEditor.Name = "GroupPolicyEditor"
        Me.GroupPolicyEditor.Size = New System.Drawing.Size(213, 50)
        Me.GroupPolicyEditor.TabIndex = 8
        Me.GroupPolicyEditor.Text = "Group Policy Editor: "
        Me.GroupPolicyEditor.UseVisualStyleBackColor = True
        '
        'EventViewer
        '
        Me.EventViewer.DescriptionText = ""
        Me.EventViewer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EventViewer.HeaderText = "Event Viewer"
        Me.EventViewer.Image = CType(resources.GetObject("EventViewer.Image"), System.Drawing.Bitmap)
        Me.EventViewer.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.EventViewer.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.EventViewer.Location = New System.Drawing.Point(733, 95)
        Me.EventViewer.Name = "EventViewer"
        Me.EventViewer.Size = New System.Drawing.Size(213, 50)
        Me.EventViewer.TabIndex = 7
        Me.EventViewer.Text = "Event Viewer: "
        Me.EventViewer.UseVisualStyleBackColor = True
        '
        'EaseofAccessCenter
        '
        Me.EaseofAccessCenter.DescriptionText = ""
        Me.EaseofAccessCenter.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EaseofAccessCenter.HeaderText = "Ease of Access Center"
        Me.EaseofAccessCenter.Image = CType(resources.GetObject("EaseofAccessCenter.Image"), System.Drawing.Bitmap)
        Me.EaseofAccessCenter.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.EaseofAccessCenter.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.EaseofAccessCenter.Location = New System.Drawing.Point(494, 95)
        Me.EaseofAccessCenter.Name = "EaseofAccessCenter"
        Me.EaseofAccessCenter.Size = New System.Drawing.Size(213, 50)
        Me.EaseofAccessCenter.TabIndex = 6
        Me.EaseofAccessCenter.Text = "Ease of Access Center: "
        Me.EaseofAccessCenter.UseVisualStyleBackColor = True
        '
        'DiskDefragmenter
        '
        Me.DiskDefragmenter.DescriptionText = ""
        Me.DiskDefragmenter.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiskDefragmenter.HeaderText = "Disk Defragmenter"
        Me.DiskDefragmenter.Image = CType(resources.GetObject("DiskDefragmenter.Image"), System.Drawing.Bitmap)
        Me.DiskDefragmenter.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DiskDefragmenter.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.DiskDefragmenter.Location = New System.Drawing.Point(16, 95)
        Me.DiskDefragmenter.Name = "DiskDefragmenter"
        Me.DiskDefragmenter.Size = New System.Drawing.Size(213, 50)
        Me.DiskDefragmenter.TabIndex = 4
        Me.DiskDefragmenter.Text = "Disk Defragmenter: "
        Me.DiskDefragmenter.UseVisualStyleBackColor = True
        '
        'DiskCleanup
        '
        Me.DiskCleanup.DescriptionText = ""
        Me.DiskCleanup.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiskCleanup.HeaderText = "Disk Cleanup"
        Me.DiskCleanup.Image = CType(resources.GetObject("DiskCleanup.Image"), System.Drawing.Bitmap)
        Me.DiskCleanup.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.DiskCleanup.ImageVerticalAlign = CommandLink.CommandLink.VerticalAlign.Center
        Me.DiskCleanup.Location = New System.Drawing.Point(733, 16)
        Me.DiskCleanup.Name = "DiskCleanup"
        Me.DiskCleanup.Size = New System.Drawing.Size(213, 50)
        Me.DiskCleanup.TabIndex = 3
        Me.DiskCleanup.Text = "Disk Cleanup: "
        Me.DiskCleanup.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(1, -3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(977, 498)
        Me.TabControl1.TabIndex = 2
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(857, 498)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "HOMEPAGE"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 517)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Windows Access Panel"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SystemConfiguration As CommandLink.CommandLink
    Friend WithEvents PerformanceMonitor As CommandLink.CommandLink
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ResourceMonitor As CommandLink.CommandLink
    Friend WithEvents OnScreenKeyBoard As CommandLink.CommandLink
    Friend WithEvents ProblemStepRecorder As CommandLink.CommandLink
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents AddaDevice As CommandLink.CommandLink
    Friend WithEvents MSSupportDiagnosticTool As CommandLink.CommandLink
    Friend WithEvents SoundRecorder As CommandLink.CommandLink
    Friend WithEvents CommandLink7 As CommandLink.CommandLink
    Friend WithEvents CommandLink6 As CommandLink.CommandLink
    Friend WithEvents CommandLink8 As CommandLink.CommandLink
    Friend WithEvents CommandLink9 As CommandLink.CommandLink
    Friend WithEvents CommandLink10 As CommandLink.CommandLink
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CreateSystemRepairDisk As CommandLink.CommandLink
    Friend WithEvents WindowsFaxandScan As CommandLink.CommandLink
    Friend WithEvents TaskScheduler As CommandLink.CommandLink
    Friend WithEvents SynchronizationManager As CommandLink.CommandLink
    Friend WithEvents SignatureVerification As CommandLink.CommandLink
    Friend WithEvents RemoteConnection As CommandLink.CommandLink
    Friend WithEvents RemoteAssistance As CommandLink.CommandLink
    Friend WithEvents NetworkSharedFolderWizard As CommandLink.CommandLink
    Friend WithEvents MobilityCenter As CommandLink.CommandLink
    Friend WithEvents MemoryDiagnostic As CommandLink.CommandLink
    Friend WithEvents IExpressWizard As CommandLink.CommandLink
    Friend WithEvents FileEncryptionWizard As CommandLink.CommandLink
    Friend WithEvents DriverVerifierManager As CommandLink.CommandLink
    Friend WithEvents DirectXDiagnostics As CommandLink.CommandLink
    Friend WithEvents CharacterMap As CommandLink.CommandLink
    Friend WithEvents CharacterEditor As CommandLink.CommandLink
    Friend WithEvents ChangeMonitorDPI As CommandLink.CommandLink
    Friend WithEvents BitLocker As CommandLink.CommandLink
    Friend WithEvents WindowsActivation As CommandLink.CommandLink
    Friend WithEvents UninstallPrograms As CommandLink.CommandLink
    Friend WithEvents UserAccountSettings As CommandLink.CommandLink
    Friend WithEvents SystemRestore As CommandLink.CommandLink
    Friend WithEvents PhoneDialer As CommandLink.CommandLink
    Friend WithEvents SystemBackup As CommandLink.CommandLink
    Friend WithEvents CheckDisk As CommandLink.CommandLink
    Friend WithEvents WindowsFirewall As CommandLink.CommandLink
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SystemInformation As CommandLink.CommandLink
    Friend WithEvents DisplaySwitch As CommandLink.CommandLink
    Friend WithEvents ComputerManagement As CommandLink.CommandLink
    Friend WithEvents PresentationSettings As CommandLink.CommandLink
    Friend WithEvents SecurityPolicy As CommandLink.CommandLink
    Friend WithEvents SecurityCenter As CommandLink.CommandLink
    Friend WithEvents RegistryEditor As CommandLink.CommandLink
    Friend WithEvents MigrationManager As CommandLink.CommandLink
    Friend WithEvents ManagementConsole As CommandLink.CommandLink
    Friend WithEvents GroupPolicyEditor As CommandLink.CommandLink
    Friend WithEvents EventViewer As CommandLink.CommandLink
    Friend WithEvents EaseofAccessCenter As CommandLink.CommandLink
    Friend WithEvents DiskDefragmenter As CommandLink.CommandLink
    Friend WithEvents DiskCleanup As CommandLink.CommandLink
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel

End Class
