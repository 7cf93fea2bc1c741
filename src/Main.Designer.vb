Namespace SystemInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.pbCPU = New System.Windows.Forms.PictureBox()
        Me.pbMotherboard = New System.Windows.Forms.PictureBox()
        Me.pbBIOS = New System.Windows.Forms.PictureBox()
        Me.lblCPU = New System.Windows.Forms.Label()
        Me.lblMotherboard = New System.Windows.Forms.Label()
        Me.lblBIOS = New System.Windows.Forms.Label()
        Me.pbHardDisk = New System.Windows.Forms.PictureBox()
        Me.lblHardDisk = New System.Windows.Forms.Label()
        Me.pbLogicalDisk = New System.Windows.Forms.PictureBox()
        Me.lblLogicalDisk = New System.Windows.Forms.Label()
        Me.pbSoundCard = New System.Windows.Forms.PictureBox()
        Me.lblSoundCard = New System.Windows.Forms.Label()
        Me.pbGraphics = New System.Windows.Forms.PictureBox()
        Me.lblGraphics = New System.Windows.Forms.Label()
        Me.pbOperatingSystem = New System.Windows.Forms.PictureBox()
        Me.lblOS = New System.Windows.Forms.Label()
        Me.msMainMenu = New System.Windows.Forms.MenuStrip()
        Me.miFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.miExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.miInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCPU = New System.Windows.Forms.ToolStripMenuItem()
        Me.miMotherboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.miBIOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.miMemory = New System.Windows.Forms.ToolStripMenuItem()
        Me.miHardDisk = New System.Windows.Forms.ToolStripMenuItem()
        Me.miLogicalDisk = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSoundCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.miGraphics = New System.Windows.Forms.ToolStripMenuItem()
        Me.miNetwork = New System.Windows.Forms.ToolStripMenuItem()
        Me.miOperatingSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblSummary = New System.Windows.Forms.Label()
        Me.lblCPUSummary = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHardDiskSummary = New System.Windows.Forms.Label()
        Me.lblSoundCardSummary = New System.Windows.Forms.Label()
        Me.lblVideoSummary = New System.Windows.Forms.Label()
        Me.lblOSSummary = New System.Windows.Forms.Label()
        Me.lblBIOSSummary = New System.Windows.Forms.Label()
        Me.lnkSFSystemSpecs = New System.Windows.Forms.LinkLabel()
        Me.pbMemory = New System.Windows.Forms.PictureBox()
        Me.lblMemory = New System.Windows.Forms.Label()
        Me.lblTotalMemorySummary = New System.Windows.Forms.Label()
        Me.lblUsableMemorySummary = New System.Windows.Forms.Label()
        Me.pbNetwork = New System.Windows.Forms.PictureBox()
        Me.lblNetwork = New System.Windows.Forms.Label()
        Me.txtUsableMemorySummary = New SystemInfo.TextBoxEx()
        Me.txtTotalMemorySummary = New SystemInfo.TextBoxEx()
        Me.txtBIOSSummary = New SystemInfo.TextBoxEx()
        Me.txtOSSummary = New SystemInfo.TextBoxEx()
        Me.txtVideoSummary = New SystemInfo.TextBoxEx()
        Me.txtSoundCardSummary = New SystemInfo.TextBoxEx()
        Me.txtHardDiskSummary = New SystemInfo.TextBoxEx()
        Me.txtMotherboardSummary = New SystemInfo.TextBoxEx()
        Me.txtCPUSummary = New SystemInfo.TextBoxEx()
        Me.miOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSettings = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.pbCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMotherboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBIOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHardDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLogicalDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSoundCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGraphics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOperatingSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMainMenu.SuspendLayout()
        CType(Me.pbMemory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbCPU
        '
        Me.pbCPU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCPU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCPU.Location = New System.Drawing.Point(12, 27)
        Me.pbCPU.Name = "pbCPU"
        Me.pbCPU.Size = New System.Drawing.Size(80, 80)
        Me.pbCPU.TabIndex = 0
        Me.pbCPU.TabStop = False
        '
        'pbMotherboard
        '
        Me.pbMotherboard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMotherboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbMotherboard.Location = New System.Drawing.Point(98, 27)
        Me.pbMotherboard.Name = "pbMotherboard"
        Me.pbMotherboard.Size = New System.Drawing.Size(80, 80)
        Me.pbMotherboard.TabIndex = 1
        Me.pbMotherboard.TabStop = False
        '
        'pbBIOS
        '
        Me.pbBIOS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbBIOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBIOS.Location = New System.Drawing.Point(184, 27)
        Me.pbBIOS.Name = "pbBIOS"
        Me.pbBIOS.Size = New System.Drawing.Size(80, 80)
        Me.pbBIOS.TabIndex = 2
        Me.pbBIOS.TabStop = False
        '
        'lblCPU
        '
        Me.lblCPU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPU.Location = New System.Drawing.Point(9, 110)
        Me.lblCPU.Name = "lblCPU"
        Me.lblCPU.Size = New System.Drawing.Size(83, 17)
        Me.lblCPU.TabIndex = 3
        Me.lblCPU.Text = "CPU"
        Me.lblCPU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMotherboard
        '
        Me.lblMotherboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotherboard.Location = New System.Drawing.Point(95, 110)
        Me.lblMotherboard.Name = "lblMotherboard"
        Me.lblMotherboard.Size = New System.Drawing.Size(83, 17)
        Me.lblMotherboard.TabIndex = 4
        Me.lblMotherboard.Text = "Motherboard"
        Me.lblMotherboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBIOS
        '
        Me.lblBIOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBIOS.Location = New System.Drawing.Point(181, 110)
        Me.lblBIOS.Name = "lblBIOS"
        Me.lblBIOS.Size = New System.Drawing.Size(83, 17)
        Me.lblBIOS.TabIndex = 5
        Me.lblBIOS.Text = "BIOS"
        Me.lblBIOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbHardDisk
        '
        Me.pbHardDisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbHardDisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbHardDisk.Location = New System.Drawing.Point(356, 27)
        Me.pbHardDisk.Name = "pbHardDisk"
        Me.pbHardDisk.Size = New System.Drawing.Size(80, 80)
        Me.pbHardDisk.TabIndex = 6
        Me.pbHardDisk.TabStop = False
        '
        'lblHardDisk
        '
        Me.lblHardDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHardDisk.Location = New System.Drawing.Point(353, 110)
        Me.lblHardDisk.Name = "lblHardDisk"
        Me.lblHardDisk.Size = New System.Drawing.Size(83, 17)
        Me.lblHardDisk.TabIndex = 7
        Me.lblHardDisk.Text = "Hard Disk"
        Me.lblHardDisk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLogicalDisk
        '
        Me.pbLogicalDisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLogicalDisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogicalDisk.Location = New System.Drawing.Point(12, 143)
        Me.pbLogicalDisk.Name = "pbLogicalDisk"
        Me.pbLogicalDisk.Size = New System.Drawing.Size(80, 80)
        Me.pbLogicalDisk.TabIndex = 8
        Me.pbLogicalDisk.TabStop = False
        '
        'lblLogicalDisk
        '
        Me.lblLogicalDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogicalDisk.Location = New System.Drawing.Point(9, 226)
        Me.lblLogicalDisk.Name = "lblLogicalDisk"
        Me.lblLogicalDisk.Size = New System.Drawing.Size(83, 17)
        Me.lblLogicalDisk.TabIndex = 9
        Me.lblLogicalDisk.Text = "Logical Disk"
        Me.lblLogicalDisk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSoundCard
        '
        Me.pbSoundCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbSoundCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSoundCard.Location = New System.Drawing.Point(98, 143)
        Me.pbSoundCard.Name = "pbSoundCard"
        Me.pbSoundCard.Size = New System.Drawing.Size(80, 80)
        Me.pbSoundCard.TabIndex = 10
        Me.pbSoundCard.TabStop = False
        '
        'lblSoundCard
        '
        Me.lblSoundCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoundCard.Location = New System.Drawing.Point(95, 226)
        Me.lblSoundCard.Name = "lblSoundCard"
        Me.lblSoundCard.Size = New System.Drawing.Size(83, 17)
        Me.lblSoundCard.TabIndex = 11
        Me.lblSoundCard.Text = "Sound Card"
        Me.lblSoundCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbGraphics
        '
        Me.pbGraphics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbGraphics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbGraphics.Location = New System.Drawing.Point(184, 143)
        Me.pbGraphics.Name = "pbGraphics"
        Me.pbGraphics.Size = New System.Drawing.Size(80, 80)
        Me.pbGraphics.TabIndex = 12
        Me.pbGraphics.TabStop = False
        '
        'lblGraphics
        '
        Me.lblGraphics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGraphics.Location = New System.Drawing.Point(181, 226)
        Me.lblGraphics.Name = "lblGraphics"
        Me.lblGraphics.Size = New System.Drawing.Size(83, 17)
        Me.lblGraphics.TabIndex = 13
        Me.lblGraphics.Text = "Graphics"
        Me.lblGraphics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbOperatingSystem
        '
        Me.pbOperatingSystem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbOperatingSystem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbOperatingSystem.Location = New System.Drawing.Point(356, 143)
        Me.pbOperatingSystem.Name = "pbOperatingSystem"
        Me.pbOperatingSystem.Size = New System.Drawing.Size(80, 80)
        Me.pbOperatingSystem.TabIndex = 14
        Me.pbOperatingSystem.TabStop = False
        '
        'lblOS
        '
        Me.lblOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOS.Location = New System.Drawing.Point(353, 226)
        Me.lblOS.Name = "lblOS"
        Me.lblOS.Size = New System.Drawing.Size(83, 17)
        Me.lblOS.TabIndex = 15
        Me.lblOS.Text = "OS"
        Me.lblOS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'msMainMenu
        '
        Me.msMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miFile, Me.miInfo, Me.miOptions, Me.miHelp})
        Me.msMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.msMainMenu.Name = "msMainMenu"
        Me.msMainMenu.Size = New System.Drawing.Size(449, 24)
        Me.msMainMenu.TabIndex = 16
        Me.msMainMenu.Text = "MenuStrip1"
        '
        'miFile
        '
        Me.miFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miExit})
        Me.miFile.Name = "miFile"
        Me.miFile.Size = New System.Drawing.Size(37, 20)
        Me.miFile.Text = "File"
        '
        'miExit
        '
        Me.miExit.Name = "miExit"
        Me.miExit.Size = New System.Drawing.Size(152, 22)
        Me.miExit.Text = "Exit"
        '
        'miInfo
        '
        Me.miInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miCPU, Me.miMotherboard, Me.miBIOS, Me.miMemory, Me.miHardDisk, Me.miLogicalDisk, Me.miSoundCard, Me.miGraphics, Me.miNetwork, Me.miOperatingSystem})
        Me.miInfo.Name = "miInfo"
        Me.miInfo.Size = New System.Drawing.Size(40, 20)
        Me.miInfo.Text = "Info"
        '
        'miCPU
        '
        Me.miCPU.Name = "miCPU"
        Me.miCPU.Size = New System.Drawing.Size(168, 22)
        Me.miCPU.Text = "CPU"
        '
        'miMotherboard
        '
        Me.miMotherboard.Name = "miMotherboard"
        Me.miMotherboard.Size = New System.Drawing.Size(168, 22)
        Me.miMotherboard.Text = "Motherboard"
        '
        'miBIOS
        '
        Me.miBIOS.Name = "miBIOS"
        Me.miBIOS.Size = New System.Drawing.Size(168, 22)
        Me.miBIOS.Text = "BIOS"
        '
        'miMemory
        '
        Me.miMemory.Name = "miMemory"
        Me.miMemory.Size = New System.Drawing.Size(168, 22)
        Me.miMemory.Text = "Memory"
        '
        'miHardDisk
        '
        Me.miHardDisk.Name = "miHardDisk"
        Me.miHardDisk.Size = New System.Drawing.Size(168, 22)
        Me.miHardDisk.Text = "Hard Disk"
        '
        'miLogicalDisk
        '
        Me.miLogicalDisk.Name = "miLogicalDisk"
        Me.miLogicalDisk.Size = New System.Drawing.Size(168, 22)
        Me.miLogicalDisk.Text = "Logical Disk"
        '
        'miSoundCard
        '
        Me.miSoundCard.Name = "miSoundCard"
        Me.miSoundCard.Size = New System.Drawing.Size(168, 22)
        Me.miSoundCard.Text = "Sound Card"
        '
        'miGraphics
        '
        Me.miGraphics.Name = "miGraphics"
        Me.miGraphics.Size = New System.Drawing.Size(168, 22)
        Me.miGraphics.Text = "Graphics"
        '
        'miNetwork
        '
        Me.miNetwork.Name = "miNetwork"
        Me.miNetwork.Size = New System.Drawing.Size(168, 22)
        Me.miNetwork.Text = "Network"
        '
        'miOperatingSystem
        '
        Me.miOperatingSystem.Name = "miOperatingSystem"
        Me.miOperatingSystem.Size = New System.Drawing.Size(168, 22)
        Me.miOperatingSystem.Text = "Operating System"
        '
        'miHelp
        '
        Me.miHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAbout})
        Me.miHelp.Name = "miHelp"
        Me.miHelp.Size = New System.Drawing.Size(44, 20)
        Me.miHelp.Text = "Help"
        '
        'miAbout
        '
        Me.miAbout.Name = "miAbout"
        Me.miAbout.Size = New System.Drawing.Size(172, 22)
        Me.miAbout.Text = "About System Info"
        '
        'lblSummary
        '
        Me.lblSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSummary.AutoSize = True
        Me.lblSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummary.Location = New System.Drawing.Point(9, 263)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(57, 13)
        Me.lblSummary.TabIndex = 17
        Me.lblSummary.Text = "Summary"
        '
        'lblCPUSummary
        '
        Me.lblCPUSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCPUSummary.AutoSize = True
        Me.lblCPUSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPUSummary.Location = New System.Drawing.Point(23, 287)
        Me.lblCPUSummary.Name = "lblCPUSummary"
        Me.lblCPUSummary.Size = New System.Drawing.Size(32, 13)
        Me.lblCPUSummary.TabIndex = 18
        Me.lblCPUSummary.Text = "CPU"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Motherboard"
        '
        'lblHardDiskSummary
        '
        Me.lblHardDiskSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblHardDiskSummary.AutoSize = True
        Me.lblHardDiskSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHardDiskSummary.Location = New System.Drawing.Point(23, 394)
        Me.lblHardDiskSummary.Name = "lblHardDiskSummary"
        Me.lblHardDiskSummary.Size = New System.Drawing.Size(34, 13)
        Me.lblHardDiskSummary.TabIndex = 23
        Me.lblHardDiskSummary.Text = "HDD"
        '
        'lblSoundCardSummary
        '
        Me.lblSoundCardSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSoundCardSummary.AutoSize = True
        Me.lblSoundCardSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoundCardSummary.Location = New System.Drawing.Point(23, 421)
        Me.lblSoundCardSummary.Name = "lblSoundCardSummary"
        Me.lblSoundCardSummary.Size = New System.Drawing.Size(73, 13)
        Me.lblSoundCardSummary.TabIndex = 25
        Me.lblSoundCardSummary.Text = "Sound Card"
        '
        'lblVideoSummary
        '
        Me.lblVideoSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVideoSummary.AutoSize = True
        Me.lblVideoSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSummary.Location = New System.Drawing.Point(23, 449)
        Me.lblVideoSummary.Name = "lblVideoSummary"
        Me.lblVideoSummary.Size = New System.Drawing.Size(87, 13)
        Me.lblVideoSummary.TabIndex = 26
        Me.lblVideoSummary.Text = "Graphics Card"
        '
        'lblOSSummary
        '
        Me.lblOSSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOSSummary.AutoSize = True
        Me.lblOSSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSSummary.Location = New System.Drawing.Point(23, 476)
        Me.lblOSSummary.Name = "lblOSSummary"
        Me.lblOSSummary.Size = New System.Drawing.Size(24, 13)
        Me.lblOSSummary.TabIndex = 27
        Me.lblOSSummary.Text = "OS"
        '
        'lblBIOSSummary
        '
        Me.lblBIOSSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBIOSSummary.AutoSize = True
        Me.lblBIOSSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBIOSSummary.Location = New System.Drawing.Point(23, 340)
        Me.lblBIOSSummary.Name = "lblBIOSSummary"
        Me.lblBIOSSummary.Size = New System.Drawing.Size(36, 13)
        Me.lblBIOSSummary.TabIndex = 29
        Me.lblBIOSSummary.Text = "BIOS"
        '
        'lnkSFSystemSpecs
        '
        Me.lnkSFSystemSpecs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkSFSystemSpecs.AutoSize = True
        Me.lnkSFSystemSpecs.Location = New System.Drawing.Point(340, 507)
        Me.lnkSFSystemSpecs.Name = "lnkSFSystemSpecs"
        Me.lnkSFSystemSpecs.Size = New System.Drawing.Size(90, 13)
        Me.lnkSFSystemSpecs.TabIndex = 9
        Me.lnkSFSystemSpecs.TabStop = True
        Me.lnkSFSystemSpecs.Text = "Edit System Spec"
        '
        'pbMemory
        '
        Me.pbMemory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMemory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbMemory.Location = New System.Drawing.Point(270, 27)
        Me.pbMemory.Name = "pbMemory"
        Me.pbMemory.Size = New System.Drawing.Size(80, 80)
        Me.pbMemory.TabIndex = 31
        Me.pbMemory.TabStop = False
        '
        'lblMemory
        '
        Me.lblMemory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemory.Location = New System.Drawing.Point(267, 110)
        Me.lblMemory.Name = "lblMemory"
        Me.lblMemory.Size = New System.Drawing.Size(83, 17)
        Me.lblMemory.TabIndex = 32
        Me.lblMemory.Text = "Memory"
        Me.lblMemory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalMemorySummary
        '
        Me.lblTotalMemorySummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalMemorySummary.AutoSize = True
        Me.lblTotalMemorySummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMemorySummary.Location = New System.Drawing.Point(23, 367)
        Me.lblTotalMemorySummary.Name = "lblTotalMemorySummary"
        Me.lblTotalMemorySummary.Size = New System.Drawing.Size(83, 13)
        Me.lblTotalMemorySummary.TabIndex = 34
        Me.lblTotalMemorySummary.Text = "Total Memory"
        '
        'lblUsableMemorySummary
        '
        Me.lblUsableMemorySummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUsableMemorySummary.AutoSize = True
        Me.lblUsableMemorySummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsableMemorySummary.Location = New System.Drawing.Point(258, 367)
        Me.lblUsableMemorySummary.Name = "lblUsableMemorySummary"
        Me.lblUsableMemorySummary.Size = New System.Drawing.Size(46, 13)
        Me.lblUsableMemorySummary.TabIndex = 37
        Me.lblUsableMemorySummary.Text = "Usable"
        '
        'pbNetwork
        '
        Me.pbNetwork.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbNetwork.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbNetwork.Location = New System.Drawing.Point(270, 143)
        Me.pbNetwork.Name = "pbNetwork"
        Me.pbNetwork.Size = New System.Drawing.Size(80, 80)
        Me.pbNetwork.TabIndex = 38
        Me.pbNetwork.TabStop = False
        '
        'lblNetwork
        '
        Me.lblNetwork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetwork.Location = New System.Drawing.Point(267, 226)
        Me.lblNetwork.Name = "lblNetwork"
        Me.lblNetwork.Size = New System.Drawing.Size(83, 17)
        Me.lblNetwork.TabIndex = 39
        Me.lblNetwork.Text = "Network"
        Me.lblNetwork.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUsableMemorySummary
        '
        Me.txtUsableMemorySummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUsableMemorySummary.Location = New System.Drawing.Point(310, 363)
        Me.txtUsableMemorySummary.Name = "txtUsableMemorySummary"
        Me.txtUsableMemorySummary.ReadOnly = True
        Me.txtUsableMemorySummary.Size = New System.Drawing.Size(120, 21)
        Me.txtUsableMemorySummary.TabIndex = 4
        '
        'txtTotalMemorySummary
        '
        Me.txtTotalMemorySummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalMemorySummary.Location = New System.Drawing.Point(116, 363)
        Me.txtTotalMemorySummary.Name = "txtTotalMemorySummary"
        Me.txtTotalMemorySummary.ReadOnly = True
        Me.txtTotalMemorySummary.Size = New System.Drawing.Size(120, 21)
        Me.txtTotalMemorySummary.TabIndex = 3
        '
        'txtBIOSSummary
        '
        Me.txtBIOSSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBIOSSummary.Location = New System.Drawing.Point(116, 336)
        Me.txtBIOSSummary.Name = "txtBIOSSummary"
        Me.txtBIOSSummary.ReadOnly = True
        Me.txtBIOSSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtBIOSSummary.TabIndex = 2
        '
        'txtOSSummary
        '
        Me.txtOSSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOSSummary.Location = New System.Drawing.Point(116, 471)
        Me.txtOSSummary.Name = "txtOSSummary"
        Me.txtOSSummary.ReadOnly = True
        Me.txtOSSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtOSSummary.TabIndex = 8
        '
        'txtVideoSummary
        '
        Me.txtVideoSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtVideoSummary.Location = New System.Drawing.Point(116, 444)
        Me.txtVideoSummary.Name = "txtVideoSummary"
        Me.txtVideoSummary.ReadOnly = True
        Me.txtVideoSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtVideoSummary.TabIndex = 7
        '
        'txtSoundCardSummary
        '
        Me.txtSoundCardSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSoundCardSummary.Location = New System.Drawing.Point(116, 417)
        Me.txtSoundCardSummary.Name = "txtSoundCardSummary"
        Me.txtSoundCardSummary.ReadOnly = True
        Me.txtSoundCardSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtSoundCardSummary.TabIndex = 6
        '
        'txtHardDiskSummary
        '
        Me.txtHardDiskSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtHardDiskSummary.Location = New System.Drawing.Point(116, 390)
        Me.txtHardDiskSummary.Name = "txtHardDiskSummary"
        Me.txtHardDiskSummary.ReadOnly = True
        Me.txtHardDiskSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtHardDiskSummary.TabIndex = 5
        '
        'txtMotherboardSummary
        '
        Me.txtMotherboardSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMotherboardSummary.Location = New System.Drawing.Point(116, 309)
        Me.txtMotherboardSummary.Name = "txtMotherboardSummary"
        Me.txtMotherboardSummary.ReadOnly = True
        Me.txtMotherboardSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtMotherboardSummary.TabIndex = 1
        '
        'txtCPUSummary
        '
        Me.txtCPUSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCPUSummary.Location = New System.Drawing.Point(116, 282)
        Me.txtCPUSummary.Name = "txtCPUSummary"
        Me.txtCPUSummary.ReadOnly = True
        Me.txtCPUSummary.Size = New System.Drawing.Size(314, 21)
        Me.txtCPUSummary.TabIndex = 0
        '
        'miOptions
        '
        Me.miOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miSettings})
        Me.miOptions.Name = "miOptions"
        Me.miOptions.Size = New System.Drawing.Size(61, 20)
        Me.miOptions.Text = "Options"
        '
        'miSettings
        '
        Me.miSettings.Name = "miSettings"
        Me.miSettings.Size = New System.Drawing.Size(152, 22)
        Me.miSettings.Text = "Settings"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 529)
        Me.Controls.Add(Me.lblNetwork)
        Me.Controls.Add(Me.pbNetwork)
        Me.Controls.Add(Me.lblUsableMemorySummary)
        Me.Controls.Add(Me.txtUsableMemorySummary)
        Me.Controls.Add(Me.lblTotalMemorySummary)
        Me.Controls.Add(Me.txtTotalMemorySummary)
        Me.Controls.Add(Me.lblMemory)
        Me.Controls.Add(Me.pbMemory)
        Me.Controls.Add(Me.lnkSFSystemSpecs)
        Me.Controls.Add(Me.lblBIOSSummary)
        Me.Controls.Add(Me.txtBIOSSummary)
        Me.Controls.Add(Me.txtOSSummary)
        Me.Controls.Add(Me.txtVideoSummary)
        Me.Controls.Add(Me.lblOSSummary)
        Me.Controls.Add(Me.lblVideoSummary)
        Me.Controls.Add(Me.lblSoundCardSummary)
        Me.Controls.Add(Me.txtSoundCardSummary)
        Me.Controls.Add(Me.lblHardDiskSummary)
        Me.Controls.Add(Me.txtHardDiskSummary)
        Me.Controls.Add(Me.txtMotherboardSummary)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCPUSummary)
        Me.Controls.Add(Me.lblCPUSummary)
        Me.Controls.Add(Me.lblSummary)
        Me.Controls.Add(Me.lblOS)
        Me.Controls.Add(Me.pbOperatingSystem)
        Me.Controls.Add(Me.lblGraphics)
        Me.Controls.Add(Me.pbGraphics)
        Me.Controls.Add(Me.lblSoundCard)
        Me.Controls.Add(Me.pbSoundCard)
        Me.Controls.Add(Me.lblLogicalDisk)
        Me.Controls.Add(Me.pbLogicalDisk)
        Me.Controls.Add(Me.lblHardDisk)
        Me.Controls.Add(Me.pbHardDisk)
        Me.Controls.Add(Me.lblBIOS)
        Me.Controls.Add(Me.lblMotherboard)
        Me.Controls.Add(Me.lblCPU)
        Me.Controls.Add(Me.pbBIOS)
        Me.Controls.Add(Me.pbMotherboard)
        Me.Controls.Add(Me.pbCPU)
        Me.Controls.Add(Me.msMainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.msMainMenu
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Info"
        CType(Me.pbCPU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMotherboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBIOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHardDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLogicalDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSoundCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGraphics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOperatingSystem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMainMenu.ResumeLayout(False)
        Me.msMainMenu.PerformLayout()
        CType(Me.pbMemory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbCPU As PictureBox
    Friend WithEvents pbMotherboard As PictureBox
    Friend WithEvents pbBIOS As PictureBox
    Friend WithEvents lblCPU As Label
    Friend WithEvents lblMotherboard As Label
    Friend WithEvents lblBIOS As Label
    Friend WithEvents pbHardDisk As PictureBox
    Friend WithEvents lblHardDisk As Label
    Friend WithEvents pbLogicalDisk As PictureBox
    Friend WithEvents lblLogicalDisk As Label
    Friend WithEvents pbSoundCard As PictureBox
    Friend WithEvents lblSoundCard As Label
    Friend WithEvents pbGraphics As PictureBox
    Friend WithEvents lblGraphics As Label
    Friend WithEvents pbOperatingSystem As PictureBox
    Friend WithEvents lblOS As Label
    Friend WithEvents msMainMenu As MenuStrip
    Friend WithEvents miInfo As ToolStripMenuItem
    Friend WithEvents miCPU As ToolStripMenuItem
    Friend WithEvents miMotherboard As ToolStripMenuItem
    Friend WithEvents miBIOS As ToolStripMenuItem
    Friend WithEvents miHardDisk As ToolStripMenuItem
    Friend WithEvents miLogicalDisk As ToolStripMenuItem
    Friend WithEvents miSoundCard As ToolStripMenuItem
    Friend WithEvents miGraphics As ToolStripMenuItem
    Friend WithEvents miOperatingSystem As ToolStripMenuItem
    Friend WithEvents miFile As ToolStripMenuItem
    Friend WithEvents miExit As ToolStripMenuItem
    Friend WithEvents miHelp As ToolStripMenuItem
    Friend WithEvents miAbout As ToolStripMenuItem
    Friend WithEvents lblSummary As Label
    Friend WithEvents lblCPUSummary As Label
    Friend WithEvents txtCPUSummary As TextBoxEx
    Friend WithEvents Label1 As Label
    Friend WithEvents txtMotherboardSummary As TextBoxEx
    Friend WithEvents txtHardDiskSummary As TextBoxEx
    Friend WithEvents lblHardDiskSummary As Label
    Friend WithEvents txtSoundCardSummary As TextBoxEx
    Friend WithEvents lblSoundCardSummary As Label
    Friend WithEvents lblVideoSummary As Label
    Friend WithEvents lblOSSummary As Label
    Friend WithEvents txtVideoSummary As TextBoxEx
    Friend WithEvents txtOSSummary As TextBoxEx
    Friend WithEvents txtBIOSSummary As TextBoxEx
    Friend WithEvents lblBIOSSummary As Label
    Friend WithEvents lnkSFSystemSpecs As LinkLabel
    Friend WithEvents pbMemory As PictureBox
    Friend WithEvents lblMemory As Label
    Friend WithEvents miMemory As ToolStripMenuItem
    Friend WithEvents txtTotalMemorySummary As TextBoxEx
    Friend WithEvents lblTotalMemorySummary As Label
    Friend WithEvents txtUsableMemorySummary As TextBoxEx
    Friend WithEvents lblUsableMemorySummary As Label
    Friend WithEvents pbNetwork As PictureBox
    Friend WithEvents lblNetwork As Label
    Friend WithEvents miNetwork As ToolStripMenuItem
    Friend WithEvents miOptions As ToolStripMenuItem
    Friend WithEvents miSettings As ToolStripMenuItem

End Class
End Namespace
