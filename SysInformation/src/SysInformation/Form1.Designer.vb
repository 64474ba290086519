Namespace SysInformation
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblIpAddress = New System.Windows.Forms.Label()
        Me.lblInternetCon = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.prsCPUUsge = New System.Windows.Forms.ProgressBar()
        Me.lblCpuUsage = New System.Windows.Forms.Label()
        Me.prsRM = New System.Windows.Forms.ProgressBar()
        Me.lblRm = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblProcessor = New System.Windows.Forms.Label()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.lblGraphicCard = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblRegOrgan = New System.Windows.Forms.Label()
        Me.lblRegUser = New System.Windows.Forms.Label()
        Me.lblOsNm = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.lblCsName = New System.Windows.Forms.Label()
        Me.lblOsArchitec = New System.Windows.Forms.Label()
        Me.lblOsVersion = New System.Windows.Forms.Label()
        Me.lblCsdVersion = New System.Windows.Forms.Label()
        Me.lblLastBootUpTime = New System.Windows.Forms.Label()
        Me.lblManu = New System.Windows.Forms.Label()
        Me.lblser = New System.Windows.Forms.Label()
        Me.lblBuildNum = New System.Windows.Forms.Label()
        Me.lblType1 = New System.Windows.Forms.Label()
        Me.lblInsDt = New System.Windows.Forms.Label()
        Me.lblRegOrgan2 = New System.Windows.Forms.Label()
        Me.lblRegOwn2 = New System.Windows.Forms.Label()
        Me.lbloper = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblCPUSocket = New System.Windows.Forms.Label()
        Me.lblCPUVersion = New System.Windows.Forms.Label()
        Me.lblNoOfLP = New System.Windows.Forms.Label()
        Me.lblNoOfCrs = New System.Windows.Forms.Label()
        Me.lblCPUManuf = New System.Windows.Forms.Label()
        Me.lblCPUNm = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblbiosReleDt = New System.Windows.Forms.Label()
        Me.lblbiosver = New System.Windows.Forms.Label()
        Me.lblbiosmanu = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblMoSerial = New System.Windows.Forms.Label()
        Me.lblmomanu = New System.Windows.Forms.Label()
        Me.lblMoModel = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lblDisDriDt = New System.Windows.Forms.Label()
        Me.lblDisFreq = New System.Windows.Forms.Label()
        Me.lblVidoDevi = New System.Windows.Forms.Label()
        Me.lblDisWdth = New System.Windows.Forms.Label()
        Me.lblVidoAdpRM = New System.Windows.Forms.Label()
        Me.lblDisHght = New System.Windows.Forms.Label()
        Me.lblBPP = New System.Windows.Forms.Label()
        Me.lblVidodriVer = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.bttnUpdate = New System.Windows.Forms.Button()
        Me.lblUpdateIn = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.lblnm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ProgramsLvw = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.prsUsdSpace = New System.Windows.Forms.ProgressBar()
        Me.prsFreeSpace = New System.Windows.Forms.ProgressBar()
        Me.lblUsedSpace = New System.Windows.Forms.Label()
        Me.lblfree = New System.Windows.Forms.Label()
        Me.lblformat = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lstPartitions = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lstHarddisks = New System.Windows.Forms.ListBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tmrCpu = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.panSet = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bttnAbout = New System.Windows.Forms.Button()
        Me.panShut = New System.Windows.Forms.Panel()
        Me.bttnAbort = New System.Windows.Forms.Button()
        Me.bttnRest = New System.Windows.Forms.Button()
        Me.bttnShut = New System.Windows.Forms.Button()
        Me.tmrRAM = New System.Windows.Forms.Timer(Me.components)
        Me.PerCPU = New System.Diagnostics.PerformanceCounter()
        Me.tmrUpdateIN = New System.Windows.Forms.Timer(Me.components)
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.panFile = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.bttnExt = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.picHome = New System.Windows.Forms.PictureBox()
        Me.lblDtandTm = New System.Windows.Forms.Label()
        Me.picSettings = New System.Windows.Forms.PictureBox()
        Me.lblComputerName = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.picPower = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.panSet.SuspendLayout()
        Me.panShut.SuspendLayout()
        CType(Me.PerCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFile.SuspendLayout()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.ItemSize = New System.Drawing.Size(127, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 81)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 477)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(528, 449)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Computer Information"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl2.RightToLeftLayout = True
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(522, 443)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(514, 415)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Summery"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblIpAddress)
        Me.GroupBox7.Controls.Add(Me.lblInternetCon)
        Me.GroupBox7.Location = New System.Drawing.Point(11, 231)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(495, 66)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Internet Connection"
        '
        'lblIpAddress
        '
        Me.lblIpAddress.AutoSize = True
        Me.lblIpAddress.Location = New System.Drawing.Point(8, 44)
        Me.lblIpAddress.Name = "lblIpAddress"
        Me.lblIpAddress.Size = New System.Drawing.Size(197, 15)
        Me.lblIpAddress.TabIndex = 4
        Me.lblIpAddress.Text = "IP Address : Retrieving Information"
        '
        'lblInternetCon
        '
        Me.lblInternetCon.AutoSize = True
        Me.lblInternetCon.Location = New System.Drawing.Point(8, 19)
        Me.lblInternetCon.Name = "lblInternetCon"
        Me.lblInternetCon.Size = New System.Drawing.Size(182, 15)
        Me.lblInternetCon.TabIndex = 3
        Me.lblInternetCon.Text = "Internet : Retrieving Information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.prsCPUUsge)
        Me.GroupBox3.Controls.Add(Me.lblCpuUsage)
        Me.GroupBox3.Controls.Add(Me.prsRM)
        Me.GroupBox3.Controls.Add(Me.lblRm)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 299)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(496, 109)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ram and CPU Usage"
        '
        'prsCPUUsge
        '
        Me.prsCPUUsge.Location = New System.Drawing.Point(7, 87)
        Me.prsCPUUsge.Margin = New System.Windows.Forms.Padding(0)
        Me.prsCPUUsge.Name = "prsCPUUsge"
        Me.prsCPUUsge.Size = New System.Drawing.Size(483, 15)
        Me.prsCPUUsge.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prsCPUUsge.TabIndex = 3
        '
        'lblCpuUsage
        '
        Me.lblCpuUsage.AutoSize = True
        Me.lblCpuUsage.Location = New System.Drawing.Point(9, 69)
        Me.lblCpuUsage.Name = "lblCpuUsage"
        Me.lblCpuUsage.Size = New System.Drawing.Size(100, 15)
        Me.lblCpuUsage.TabIndex = 4
        Me.lblCpuUsage.Text = "CPU Usage : 00 %"
        '
        'prsRM
        '
        Me.prsRM.Location = New System.Drawing.Point(7, 48)
        Me.prsRM.Margin = New System.Windows.Forms.Padding(0)
        Me.prsRM.Name = "prsRM"
        Me.prsRM.Size = New System.Drawing.Size(483, 15)
        Me.prsRM.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prsRM.TabIndex = 1
        '
        'lblRm
        '
        Me.lblRm.AutoSize = True
        Me.lblRm.Location = New System.Drawing.Point(9, 19)
        Me.lblRm.Name = "lblRm"
        Me.lblRm.Size = New System.Drawing.Size(173, 15)
        Me.lblRm.TabIndex = 2
        Me.lblRm.Text = "Ram:0000 Mb free in 0000 Mb"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblProcessor)
        Me.GroupBox2.Controls.Add(Me.lblDisplay)
        Me.GroupBox2.Controls.Add(Me.lblGraphicCard)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(494, 104)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Graphics And Processor"
        '
        'lblProcessor
        '
        Me.lblProcessor.AutoSize = True
        Me.lblProcessor.Location = New System.Drawing.Point(7, 72)
        Me.lblProcessor.Name = "lblProcessor"
        Me.lblProcessor.Size = New System.Drawing.Size(194, 15)
        Me.lblProcessor.TabIndex = 2
        Me.lblProcessor.Text = "Processor : Retrieving Information"
        '
        'lblDisplay
        '
        Me.lblDisplay.AutoSize = True
        Me.lblDisplay.Location = New System.Drawing.Point(7, 48)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(181, 15)
        Me.lblDisplay.TabIndex = 1
        Me.lblDisplay.Text = "Display : Retrieving Information"
        '
        'lblGraphicCard
        '
        Me.lblGraphicCard.AutoSize = True
        Me.lblGraphicCard.Location = New System.Drawing.Point(7, 23)
        Me.lblGraphicCard.Name = "lblGraphicCard"
        Me.lblGraphicCard.Size = New System.Drawing.Size(218, 15)
        Me.lblGraphicCard.TabIndex = 0
        Me.lblGraphicCard.Text = "Graphics Card : Retrieving Information"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblRegOrgan)
        Me.GroupBox1.Controls.Add(Me.lblRegUser)
        Me.GroupBox1.Controls.Add(Me.lblOsNm)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(496, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operating System"
        '
        'lblRegOrgan
        '
        Me.lblRegOrgan.AutoSize = True
        Me.lblRegOrgan.Location = New System.Drawing.Point(7, 72)
        Me.lblRegOrgan.Name = "lblRegOrgan"
        Me.lblRegOrgan.Size = New System.Drawing.Size(270, 15)
        Me.lblRegOrgan.TabIndex = 2
        Me.lblRegOrgan.Text = "Registered Organization : Retrieving Information"
        '
        'lblRegUser
        '
        Me.lblRegUser.AutoSize = True
        Me.lblRegUser.Location = New System.Drawing.Point(7, 48)
        Me.lblRegUser.Name = "lblRegUser"
        Me.lblRegUser.Size = New System.Drawing.Size(235, 15)
        Me.lblRegUser.TabIndex = 1
        Me.lblRegUser.Text = "Registered Owner : Retrieving Information"
        '
        'lblOsNm
        '
        Me.lblOsNm.AutoSize = True
        Me.lblOsNm.Location = New System.Drawing.Point(7, 23)
        Me.lblOsNm.Name = "lblOsNm"
        Me.lblOsNm.Size = New System.Drawing.Size(234, 15)
        Me.lblOsNm.TabIndex = 0
        Me.lblOsNm.Text = "Operating System : Retrieving Information"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.lblCsName)
        Me.TabPage8.Controls.Add(Me.lblOsArchitec)
        Me.TabPage8.Controls.Add(Me.lblOsVersion)
        Me.TabPage8.Controls.Add(Me.lblCsdVersion)
        Me.TabPage8.Controls.Add(Me.lblLastBootUpTime)
        Me.TabPage8.Controls.Add(Me.lblManu)
        Me.TabPage8.Controls.Add(Me.lblser)
        Me.TabPage8.Controls.Add(Me.lblBuildNum)
        Me.TabPage8.Controls.Add(Me.lblType1)
        Me.TabPage8.Controls.Add(Me.lblInsDt)
        Me.TabPage8.Controls.Add(Me.lblRegOrgan2)
        Me.TabPage8.Controls.Add(Me.lblRegOwn2)
        Me.TabPage8.Controls.Add(Me.lbloper)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage8.Size = New System.Drawing.Size(514, 415)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Operating System"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'lblCsName
        '
        Me.lblCsName.AutoSize = True
        Me.lblCsName.Location = New System.Drawing.Point(13, 377)
        Me.lblCsName.Name = "lblCsName"
        Me.lblCsName.Size = New System.Drawing.Size(223, 15)
        Me.lblCsName.TabIndex = 34
        Me.lblCsName.Text = "Computer Name : No Information Found"
        '
        'lblOsArchitec
        '
        Me.lblOsArchitec.AutoSize = True
        Me.lblOsArchitec.Location = New System.Drawing.Point(13, 347)
        Me.lblOsArchitec.Name = "lblOsArchitec"
        Me.lblOsArchitec.Size = New System.Drawing.Size(221, 15)
        Me.lblOsArchitec.TabIndex = 33
        Me.lblOsArchitec.Text = "OS Architecture : No Information Found"
        '
        'lblOsVersion
        '
        Me.lblOsVersion.AutoSize = True
        Me.lblOsVersion.Location = New System.Drawing.Point(13, 257)
        Me.lblOsVersion.Name = "lblOsVersion"
        Me.lblOsVersion.Size = New System.Drawing.Size(177, 15)
        Me.lblOsVersion.TabIndex = 32
        Me.lblOsVersion.Text = "Version : No Information Found"
        '
        'lblCsdVersion
        '
        Me.lblCsdVersion.AutoSize = True
        Me.lblCsdVersion.Location = New System.Drawing.Point(13, 227)
        Me.lblCsdVersion.Name = "lblCsdVersion"
        Me.lblCsdVersion.Size = New System.Drawing.Size(204, 15)
        Me.lblCsdVersion.TabIndex = 31
        Me.lblCsdVersion.Text = "Service Pack : No Information Found"
        '
        'lblLastBootUpTime
        '
        Me.lblLastBootUpTime.AutoSize = True
        Me.lblLastBootUpTime.Location = New System.Drawing.Point(13, 317)
        Me.lblLastBootUpTime.Name = "lblLastBootUpTime"
        Me.lblLastBootUpTime.Size = New System.Drawing.Size(233, 15)
        Me.lblLastBootUpTime.TabIndex = 30
        Me.lblLastBootUpTime.Text = "Last Boot Up Time : No Information Found"
        '
        'lblManu
        '
        Me.lblManu.AutoSize = True
        Me.lblManu.Location = New System.Drawing.Point(13, 287)
        Me.lblManu.Name = "lblManu"
        Me.lblManu.Size = New System.Drawing.Size(212, 15)
        Me.lblManu.TabIndex = 29
        Me.lblManu.Text = "Manufacturer : No Information Found"
        '
        'lblser
        '
        Me.lblser.AutoSize = True
        Me.lblser.Location = New System.Drawing.Point(13, 197)
        Me.lblser.Name = "lblser"
        Me.lblser.Size = New System.Drawing.Size(168, 15)
        Me.lblser.TabIndex = 28
        Me.lblser.Text = "Serial : No Information Found"
        '
        'lblBuildNum
        '
        Me.lblBuildNum.AutoSize = True
        Me.lblBuildNum.Location = New System.Drawing.Point(13, 167)
        Me.lblBuildNum.Name = "lblBuildNum"
        Me.lblBuildNum.Size = New System.Drawing.Size(208, 15)
        Me.lblBuildNum.TabIndex = 27
        Me.lblBuildNum.Text = "Build Number: No Information Found"
        '
        'lblType1
        '
        Me.lblType1.AutoSize = True
        Me.lblType1.Location = New System.Drawing.Point(13, 137)
        Me.lblType1.Name = "lblType1"
        Me.lblType1.Size = New System.Drawing.Size(189, 15)
        Me.lblType1.TabIndex = 26
        Me.lblType1.Text = "BuildType : No Information Found"
        '
        'lblInsDt
        '
        Me.lblInsDt.AutoSize = True
        Me.lblInsDt.Location = New System.Drawing.Point(13, 107)
        Me.lblInsDt.Name = "lblInsDt"
        Me.lblInsDt.Size = New System.Drawing.Size(213, 15)
        Me.lblInsDt.TabIndex = 25
        Me.lblInsDt.Text = "Installed Date : No Information Found"
        '
        'lblRegOrgan2
        '
        Me.lblRegOrgan2.AutoSize = True
        Me.lblRegOrgan2.Location = New System.Drawing.Point(13, 77)
        Me.lblRegOrgan2.Name = "lblRegOrgan2"
        Me.lblRegOrgan2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegOrgan2.Size = New System.Drawing.Size(265, 15)
        Me.lblRegOrgan2.TabIndex = 24
        Me.lblRegOrgan2.Text = "Registered Organisation: No Information Found"
        '
        'lblRegOwn2
        '
        Me.lblRegOwn2.AutoSize = True
        Me.lblRegOwn2.Location = New System.Drawing.Point(13, 47)
        Me.lblRegOwn2.Name = "lblRegOwn2"
        Me.lblRegOwn2.Size = New System.Drawing.Size(227, 15)
        Me.lblRegOwn2.TabIndex = 23
        Me.lblRegOwn2.Text = "Registered Owner: No Information found"
        '
        'lbloper
        '
        Me.lbloper.AutoSize = True
        Me.lbloper.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbloper.Location = New System.Drawing.Point(13, 17)
        Me.lbloper.Name = "lbloper"
        Me.lbloper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbloper.Size = New System.Drawing.Size(228, 15)
        Me.lbloper.TabIndex = 22
        Me.lbloper.Text = "Operating System: No Information Found"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Controls.Add(Me.GroupBox6)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(514, 415)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "MotherBoard"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblCPUSocket)
        Me.GroupBox8.Controls.Add(Me.lblCPUVersion)
        Me.GroupBox8.Controls.Add(Me.lblNoOfLP)
        Me.GroupBox8.Controls.Add(Me.lblNoOfCrs)
        Me.GroupBox8.Controls.Add(Me.lblCPUManuf)
        Me.GroupBox8.Controls.Add(Me.lblCPUNm)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 206)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(505, 206)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "CPU"
        '
        'lblCPUSocket
        '
        Me.lblCPUSocket.AutoSize = True
        Me.lblCPUSocket.Location = New System.Drawing.Point(11, 163)
        Me.lblCPUSocket.Name = "lblCPUSocket"
        Me.lblCPUSocket.Size = New System.Drawing.Size(180, 15)
        Me.lblCPUSocket.TabIndex = 5
        Me.lblCPUSocket.Text = "Sockect : Retrieving Information"
        '
        'lblCPUVersion
        '
        Me.lblCPUVersion.AutoSize = True
        Me.lblCPUVersion.Location = New System.Drawing.Point(11, 135)
        Me.lblCPUVersion.Name = "lblCPUVersion"
        Me.lblCPUVersion.Size = New System.Drawing.Size(180, 15)
        Me.lblCPUVersion.TabIndex = 4
        Me.lblCPUVersion.Text = "Version : Retrieving Information"
        '
        'lblNoOfLP
        '
        Me.lblNoOfLP.AutoSize = True
        Me.lblNoOfLP.Location = New System.Drawing.Point(11, 107)
        Me.lblNoOfLP.Name = "lblNoOfLP"
        Me.lblNoOfLP.Size = New System.Drawing.Size(278, 15)
        Me.lblNoOfLP.TabIndex = 3
        Me.lblNoOfLP.Text = "No.Of.Logical Processors : Retrieving Infromation "
        '
        'lblNoOfCrs
        '
        Me.lblNoOfCrs.AutoSize = True
        Me.lblNoOfCrs.Location = New System.Drawing.Point(11, 79)
        Me.lblNoOfCrs.Name = "lblNoOfCrs"
        Me.lblNoOfCrs.Size = New System.Drawing.Size(203, 15)
        Me.lblNoOfCrs.TabIndex = 2
        Me.lblNoOfCrs.Text = "No.Of.Cores : Retrieving Information"
        '
        'lblCPUManuf
        '
        Me.lblCPUManuf.AutoSize = True
        Me.lblCPUManuf.Location = New System.Drawing.Point(11, 51)
        Me.lblCPUManuf.Name = "lblCPUManuf"
        Me.lblCPUManuf.Size = New System.Drawing.Size(215, 15)
        Me.lblCPUManuf.TabIndex = 1
        Me.lblCPUManuf.Text = "Manufacturer : Retrieving Information"
        '
        'lblCPUNm
        '
        Me.lblCPUNm.AutoSize = True
        Me.lblCPUNm.Location = New System.Drawing.Point(11, 23)
        Me.lblCPUNm.Name = "lblCPUNm"
        Me.lblCPUNm.Size = New System.Drawing.Size(170, 15)
        Me.lblCPUNm.TabIndex = 0
        Me.lblCPUNm.Text = "Name : Retrieving Information"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblbiosReleDt)
        Me.GroupBox9.Controls.Add(Me.lblbiosver)
        Me.GroupBox9.Controls.Add(Me.lblbiosmanu)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 109)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(505, 91)
        Me.GroupBox9.TabIndex = 15
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "BIOS"
        '
        'lblbiosReleDt
        '
        Me.lblbiosReleDt.AutoSize = True
        Me.lblbiosReleDt.Location = New System.Drawing.Point(6, 66)
        Me.lblbiosReleDt.Name = "lblbiosReleDt"
        Me.lblbiosReleDt.Size = New System.Drawing.Size(206, 15)
        Me.lblbiosReleDt.TabIndex = 6
        Me.lblbiosReleDt.Text = "Release Date : No Information Found"
        '
        'lblbiosver
        '
        Me.lblbiosver.AutoSize = True
        Me.lblbiosver.Location = New System.Drawing.Point(6, 42)
        Me.lblbiosver.Name = "lblbiosver"
        Me.lblbiosver.Size = New System.Drawing.Size(177, 15)
        Me.lblbiosver.TabIndex = 5
        Me.lblbiosver.Text = "Version : No Information Found"
        '
        'lblbiosmanu
        '
        Me.lblbiosmanu.AutoSize = True
        Me.lblbiosmanu.Location = New System.Drawing.Point(6, 18)
        Me.lblbiosmanu.Name = "lblbiosmanu"
        Me.lblbiosmanu.Size = New System.Drawing.Size(212, 15)
        Me.lblbiosmanu.TabIndex = 4
        Me.lblbiosmanu.Text = "Manufacturer : No Information Found"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblMoSerial)
        Me.GroupBox6.Controls.Add(Me.lblmomanu)
        Me.GroupBox6.Controls.Add(Me.lblMoModel)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(507, 100)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Motherboard"
        '
        'lblMoSerial
        '
        Me.lblMoSerial.AutoSize = True
        Me.lblMoSerial.Location = New System.Drawing.Point(6, 71)
        Me.lblMoSerial.Name = "lblMoSerial"
        Me.lblMoSerial.Size = New System.Drawing.Size(168, 15)
        Me.lblMoSerial.TabIndex = 2
        Me.lblMoSerial.Text = "Serial : No Information Found"
        '
        'lblmomanu
        '
        Me.lblmomanu.AutoSize = True
        Me.lblmomanu.Location = New System.Drawing.Point(6, 46)
        Me.lblmomanu.Name = "lblmomanu"
        Me.lblmomanu.Size = New System.Drawing.Size(212, 15)
        Me.lblmomanu.TabIndex = 1
        Me.lblmomanu.Text = "Manufacturer : No Information Found"
        '
        'lblMoModel
        '
        Me.lblMoModel.AutoSize = True
        Me.lblMoModel.Location = New System.Drawing.Point(6, 19)
        Me.lblMoModel.Name = "lblMoModel"
        Me.lblMoModel.Size = New System.Drawing.Size(171, 15)
        Me.lblMoModel.TabIndex = 0
        Me.lblMoModel.Text = "Model : No Information Found"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox15)
        Me.TabPage10.Controls.Add(Me.GroupBox14)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(514, 415)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Sound And Display"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.lblDisDriDt)
        Me.GroupBox15.Controls.Add(Me.lblDisFreq)
        Me.GroupBox15.Controls.Add(Me.lblVidoDevi)
        Me.GroupBox15.Controls.Add(Me.lblDisWdth)
        Me.GroupBox15.Controls.Add(Me.lblVidoAdpRM)
        Me.GroupBox15.Controls.Add(Me.lblDisHght)
        Me.GroupBox15.Controls.Add(Me.lblBPP)
        Me.GroupBox15.Controls.Add(Me.lblVidodriVer)
        Me.GroupBox15.Location = New System.Drawing.Point(5, 170)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox15.Size = New System.Drawing.Size(505, 242)
        Me.GroupBox15.TabIndex = 13
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Graphics Device"
        '
        'lblDisDriDt
        '
        Me.lblDisDriDt.AutoSize = True
        Me.lblDisDriDt.Location = New System.Drawing.Point(6, 215)
        Me.lblDisDriDt.Name = "lblDisDriDt"
        Me.lblDisDriDt.Size = New System.Drawing.Size(195, 15)
        Me.lblDisDriDt.TabIndex = 11
        Me.lblDisDriDt.Text = "Driver Date: No Information Found"
        '
        'lblDisFreq
        '
        Me.lblDisFreq.AutoSize = True
        Me.lblDisFreq.Location = New System.Drawing.Point(6, 183)
        Me.lblDisFreq.Name = "lblDisFreq"
        Me.lblDisFreq.Size = New System.Drawing.Size(189, 15)
        Me.lblDisFreq.TabIndex = 10
        Me.lblDisFreq.Text = "Frequency: No Information Found"
        '
        'lblVidoDevi
        '
        Me.lblVidoDevi.AutoSize = True
        Me.lblVidoDevi.Location = New System.Drawing.Point(6, 18)
        Me.lblVidoDevi.Name = "lblVidoDevi"
        Me.lblVidoDevi.Size = New System.Drawing.Size(172, 15)
        Me.lblVidoDevi.TabIndex = 4
        Me.lblVidoDevi.Text = "Device : No Information Found"
        '
        'lblDisWdth
        '
        Me.lblDisWdth.AutoSize = True
        Me.lblDisWdth.Location = New System.Drawing.Point(6, 130)
        Me.lblDisWdth.Name = "lblDisWdth"
        Me.lblDisWdth.Size = New System.Drawing.Size(215, 15)
        Me.lblDisWdth.TabIndex = 9
        Me.lblDisWdth.Text = "Display Width : No Information Found"
        '
        'lblVidoAdpRM
        '
        Me.lblVidoAdpRM.AutoSize = True
        Me.lblVidoAdpRM.Location = New System.Drawing.Point(6, 46)
        Me.lblVidoAdpRM.Name = "lblVidoAdpRM"
        Me.lblVidoAdpRM.Size = New System.Drawing.Size(207, 15)
        Me.lblVidoAdpRM.TabIndex = 5
        Me.lblVidoAdpRM.Text = "Adapter RAM : No Information Found"
        '
        'lblDisHght
        '
        Me.lblDisHght.AutoSize = True
        Me.lblDisHght.Location = New System.Drawing.Point(6, 158)
        Me.lblDisHght.Name = "lblDisHght"
        Me.lblDisHght.Size = New System.Drawing.Size(216, 15)
        Me.lblDisHght.TabIndex = 8
        Me.lblDisHght.Text = "Display Height : No Information Found"
        '
        'lblBPP
        '
        Me.lblBPP.AutoSize = True
        Me.lblBPP.Location = New System.Drawing.Point(6, 74)
        Me.lblBPP.Name = "lblBPP"
        Me.lblBPP.Size = New System.Drawing.Size(204, 15)
        Me.lblBPP.TabIndex = 6
        Me.lblBPP.Text = "Moniter BPP : No Information Found"
        '
        'lblVidodriVer
        '
        Me.lblVidodriVer.AutoSize = True
        Me.lblVidodriVer.Location = New System.Drawing.Point(6, 102)
        Me.lblVidodriVer.Name = "lblVidodriVer"
        Me.lblVidodriVer.Size = New System.Drawing.Size(214, 15)
        Me.lblVidodriVer.TabIndex = 7
        Me.lblVidodriVer.Text = "Driver Version : No Information Found"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ListView2)
        Me.GroupBox14.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox14.Size = New System.Drawing.Size(505, 161)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Sound Device"
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(3, 19)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(499, 139)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Device"
        Me.ColumnHeader8.Width = 271
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Manufacturer"
        Me.ColumnHeader9.Width = 223
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.bttnUpdate)
        Me.TabPage2.Controls.Add(Me.lblUpdateIn)
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(528, 449)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Running Processes"
        '
        'bttnUpdate
        '
        Me.bttnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnUpdate.ForeColor = System.Drawing.Color.Black
        Me.bttnUpdate.Location = New System.Drawing.Point(390, 420)
        Me.bttnUpdate.Name = "bttnUpdate"
        Me.bttnUpdate.Size = New System.Drawing.Size(104, 23)
        Me.bttnUpdate.TabIndex = 6
        Me.bttnUpdate.Text = "Update Now"
        Me.bttnUpdate.UseVisualStyleBackColor = True
        '
        'lblUpdateIn
        '
        Me.lblUpdateIn.AutoSize = True
        Me.lblUpdateIn.Location = New System.Drawing.Point(6, 427)
        Me.lblUpdateIn.Name = "lblUpdateIn"
        Me.lblUpdateIn.Size = New System.Drawing.Size(104, 15)
        Me.lblUpdateIn.TabIndex = 5
        Me.lblUpdateIn.Text = "Update in : 00 Sec"
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.lblnm, Me.ColumnHeader2, Me.ColumnHeader6, Me.ColumnHeader4})
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(0, 3)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(529, 414)
        Me.ListView1.TabIndex = 4
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'lblnm
        '
        Me.lblnm.Text = "Name"
        Me.lblnm.Width = 185
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Memory"
        Me.ColumnHeader2.Width = 116
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Initialized"
        Me.ColumnHeader6.Width = 142
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ID"
        Me.ColumnHeader4.Width = 42
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.TabControl3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(528, 449)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Softwares"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl3.RightToLeftLayout = True
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(528, 449)
        Me.TabControl3.TabIndex = 9
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.ProgramsLvw)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(520, 421)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Softwares Installed"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ProgramsLvw
        '
        Me.ProgramsLvw.BackColor = System.Drawing.Color.White
        Me.ProgramsLvw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProgramsLvw.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader7})
        Me.ProgramsLvw.ForeColor = System.Drawing.Color.Black
        Me.ProgramsLvw.GridLines = True
        Me.ProgramsLvw.HideSelection = False
        Me.ProgramsLvw.Location = New System.Drawing.Point(3, 3)
        Me.ProgramsLvw.MultiSelect = False
        Me.ProgramsLvw.Name = "ProgramsLvw"
        Me.ProgramsLvw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProgramsLvw.Size = New System.Drawing.Size(514, 383)
        Me.ProgramsLvw.TabIndex = 8
        Me.ProgramsLvw.TileSize = New System.Drawing.Size(10, 15)
        Me.ProgramsLvw.UseCompatibleStateImageBehavior = False
        Me.ProgramsLvw.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Name"
        Me.ColumnHeader5.Width = 301
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Version"
        Me.ColumnHeader7.Width = 206
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ListView3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(520, 421)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Startup Programs"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ListView3
        '
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11})
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.GridLines = True
        Me.ListView3.Location = New System.Drawing.Point(3, 3)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListView3.Size = New System.Drawing.Size(514, 417)
        Me.ListView3.TabIndex = 0
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Name"
        Me.ColumnHeader10.Width = 229
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "File Name"
        Me.ColumnHeader11.Width = 281
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(528, 449)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Harddisk"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.prsUsdSpace)
        Me.GroupBox5.Controls.Add(Me.prsFreeSpace)
        Me.GroupBox5.Controls.Add(Me.lblUsedSpace)
        Me.GroupBox5.Controls.Add(Me.lblfree)
        Me.GroupBox5.Controls.Add(Me.lblformat)
        Me.GroupBox5.Controls.Add(Me.lblTotal)
        Me.GroupBox5.Controls.Add(Me.lstPartitions)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(508, 325)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Hard disk Partitions and Information"
        '
        'prsUsdSpace
        '
        Me.prsUsdSpace.Location = New System.Drawing.Point(6, 288)
        Me.prsUsdSpace.Name = "prsUsdSpace"
        Me.prsUsdSpace.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.prsUsdSpace.RightToLeftLayout = True
        Me.prsUsdSpace.Size = New System.Drawing.Size(495, 12)
        Me.prsUsdSpace.TabIndex = 10
        '
        'prsFreeSpace
        '
        Me.prsFreeSpace.Location = New System.Drawing.Point(6, 252)
        Me.prsFreeSpace.Name = "prsFreeSpace"
        Me.prsFreeSpace.Size = New System.Drawing.Size(495, 12)
        Me.prsFreeSpace.TabIndex = 9
        '
        'lblUsedSpace
        '
        Me.lblUsedSpace.AutoSize = True
        Me.lblUsedSpace.ForeColor = System.Drawing.Color.Black
        Me.lblUsedSpace.Location = New System.Drawing.Point(6, 267)
        Me.lblUsedSpace.Name = "lblUsedSpace"
        Me.lblUsedSpace.Size = New System.Drawing.Size(119, 15)
        Me.lblUsedSpace.TabIndex = 8
        Me.lblUsedSpace.Text = "Used Space: No Data"
        '
        'lblfree
        '
        Me.lblfree.AutoSize = True
        Me.lblfree.ForeColor = System.Drawing.Color.Black
        Me.lblfree.Location = New System.Drawing.Point(6, 233)
        Me.lblfree.Name = "lblfree"
        Me.lblfree.Size = New System.Drawing.Size(115, 15)
        Me.lblfree.TabIndex = 5
        Me.lblfree.Text = "Free Space: No Data"
        '
        'lblformat
        '
        Me.lblformat.AutoSize = True
        Me.lblformat.ForeColor = System.Drawing.Color.Black
        Me.lblformat.Location = New System.Drawing.Point(6, 301)
        Me.lblformat.Name = "lblformat"
        Me.lblformat.Size = New System.Drawing.Size(128, 15)
        Me.lblformat.TabIndex = 7
        Me.lblformat.Text = "Drive Format: No Data"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.ForeColor = System.Drawing.Color.Black
        Me.lblTotal.Location = New System.Drawing.Point(6, 209)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(119, 15)
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "Total Space: No Data"
        '
        'lstPartitions
        '
        Me.lstPartitions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstPartitions.FormattingEnabled = True
        Me.lstPartitions.ItemHeight = 15
        Me.lstPartitions.Location = New System.Drawing.Point(3, 19)
        Me.lstPartitions.Name = "lstPartitions"
        Me.lstPartitions.Size = New System.Drawing.Size(499, 165)
        Me.lstPartitions.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lstHarddisks)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(508, 111)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Harddisks and Removable Disks"
        '
        'lstHarddisks
        '
        Me.lstHarddisks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstHarddisks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstHarddisks.FormattingEnabled = True
        Me.lstHarddisks.ItemHeight = 15
        Me.lstHarddisks.Location = New System.Drawing.Point(3, 16)
        Me.lstHarddisks.Name = "lstHarddisks"
        Me.lstHarddisks.Size = New System.Drawing.Size(502, 92)
        Me.lstHarddisks.TabIndex = 0
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'tmrCpu
        '
        Me.tmrCpu.Interval = 500
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'panSet
        '
        Me.panSet.BackColor = System.Drawing.Color.White
        Me.panSet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSet.Controls.Add(Me.Button2)
        Me.panSet.Controls.Add(Me.Button1)
        Me.panSet.Controls.Add(Me.bttnAbout)
        Me.panSet.Location = New System.Drawing.Point(372, 469)
        Me.panSet.Name = "panSet"
        Me.panSet.Size = New System.Drawing.Size(122, 82)
        Me.panSet.TabIndex = 7
        Me.panSet.Visible = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.DimGray
        Me.Button2.Location = New System.Drawing.Point(9, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Visit Product Page"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.DimGray
        Me.Button1.Location = New System.Drawing.Point(9, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Visit DorsaTix"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bttnAbout
        '
        Me.bttnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnAbout.ForeColor = System.Drawing.Color.DimGray
        Me.bttnAbout.Location = New System.Drawing.Point(9, 52)
        Me.bttnAbout.Name = "bttnAbout"
        Me.bttnAbout.Size = New System.Drawing.Size(104, 23)
        Me.bttnAbout.TabIndex = 2
        Me.bttnAbout.Text = "About"
        Me.bttnAbout.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnAbout.UseVisualStyleBackColor = True
        '
        'panShut
        '
        Me.panShut.BackColor = System.Drawing.Color.White
        Me.panShut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panShut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panShut.Controls.Add(Me.bttnAbort)
        Me.panShut.Controls.Add(Me.bttnRest)
        Me.panShut.Controls.Add(Me.bttnShut)
        Me.panShut.Location = New System.Drawing.Point(428, 465)
        Me.panShut.Name = "panShut"
        Me.panShut.Size = New System.Drawing.Size(96, 87)
        Me.panShut.TabIndex = 1
        Me.panShut.Visible = False
        '
        'bttnAbort
        '
        Me.bttnAbort.FlatAppearance.BorderSize = 0
        Me.bttnAbort.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnAbort.ForeColor = System.Drawing.Color.DimGray
        Me.bttnAbort.Location = New System.Drawing.Point(3, 60)
        Me.bttnAbort.Name = "bttnAbort"
        Me.bttnAbort.Size = New System.Drawing.Size(89, 23)
        Me.bttnAbort.TabIndex = 2
        Me.bttnAbort.Text = "Abort"
        Me.bttnAbort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnAbort.UseVisualStyleBackColor = True
        '
        'bttnRest
        '
        Me.bttnRest.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnRest.ForeColor = System.Drawing.Color.DimGray
        Me.bttnRest.Location = New System.Drawing.Point(3, 32)
        Me.bttnRest.Name = "bttnRest"
        Me.bttnRest.Size = New System.Drawing.Size(89, 23)
        Me.bttnRest.TabIndex = 1
        Me.bttnRest.Text = "Restart"
        Me.bttnRest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnRest.UseVisualStyleBackColor = True
        '
        'bttnShut
        '
        Me.bttnShut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnShut.ForeColor = System.Drawing.Color.DimGray
        Me.bttnShut.Location = New System.Drawing.Point(2, 4)
        Me.bttnShut.Name = "bttnShut"
        Me.bttnShut.Size = New System.Drawing.Size(90, 23)
        Me.bttnShut.TabIndex = 0
        Me.bttnShut.Text = "Shut Down"
        Me.bttnShut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnShut.UseVisualStyleBackColor = True
        '
        'PerCPU
        '
        Me.PerCPU.CategoryName = "Processor"
        Me.PerCPU.CounterName = "% Processor Time"
        Me.PerCPU.InstanceName = "_Total"
        '
        'tmrUpdateIN
        '
        Me.tmrUpdateIN.Interval = 1000
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.DisplayIndex = 0
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 288
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.DisplayIndex = 1
        Me.ColumnHeader3.Text = "Version"
        '
        'panFile
        '
        Me.panFile.BackColor = System.Drawing.Color.White
        Me.panFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panFile.Controls.Add(Me.Button3)
        Me.panFile.Controls.Add(Me.bttnExt)
        Me.panFile.Controls.Add(Me.Button5)
        Me.panFile.Location = New System.Drawing.Point(349, 469)
        Me.panFile.Name = "panFile"
        Me.panFile.Size = New System.Drawing.Size(115, 81)
        Me.panFile.TabIndex = 8
        Me.panFile.Visible = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.DimGray
        Me.Button3.Location = New System.Drawing.Point(4, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Clear Clipboard"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'bttnExt
        '
        Me.bttnExt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnExt.ForeColor = System.Drawing.Color.DimGray
        Me.bttnExt.Location = New System.Drawing.Point(4, 2)
        Me.bttnExt.Name = "bttnExt"
        Me.bttnExt.Size = New System.Drawing.Size(104, 23)
        Me.bttnExt.TabIndex = 3
        Me.bttnExt.Text = "Exit"
        Me.bttnExt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bttnExt.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.DimGray
        Me.Button5.Location = New System.Drawing.Point(4, 53)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Refresh"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'picHome
        '
        Me.picHome.BackColor = System.Drawing.Color.Transparent
        Me.picHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHome.Image = My.Resources.Resources.Home
        Me.picHome.Location = New System.Drawing.Point(438, 568)
        Me.picHome.Name = "picHome"
        Me.picHome.Size = New System.Drawing.Size(25, 25)
        Me.picHome.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHome.TabIndex = 9
        Me.picHome.TabStop = False
        '
        'lblDtandTm
        '
        Me.lblDtandTm.AutoSize = True
        Me.lblDtandTm.BackColor = System.Drawing.Color.Black
        Me.lblDtandTm.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtandTm.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblDtandTm.Image = My.Resources.Resources.banner_green
        Me.lblDtandTm.Location = New System.Drawing.Point(355, 29)
        Me.lblDtandTm.Name = "lblDtandTm"
        Me.lblDtandTm.Size = New System.Drawing.Size(174, 15)
        Me.lblDtandTm.TabIndex = 8
        Me.lblDtandTm.Text = "D & T : 09/99/9999 99:99:99:AM"
        '
        'picSettings
        '
        Me.picSettings.BackColor = System.Drawing.Color.Transparent
        Me.picSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSettings.Image = My.Resources.Resources.Wrench
        Me.picSettings.Location = New System.Drawing.Point(469, 568)
        Me.picSettings.Name = "picSettings"
        Me.picSettings.Size = New System.Drawing.Size(25, 25)
        Me.picSettings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSettings.TabIndex = 6
        Me.picSettings.TabStop = False
        '
        'lblComputerName
        '
        Me.lblComputerName.AutoSize = True
        Me.lblComputerName.BackColor = System.Drawing.Color.Black
        Me.lblComputerName.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComputerName.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblComputerName.Image = My.Resources.Resources.banner_green
        Me.lblComputerName.Location = New System.Drawing.Point(9, 9)
        Me.lblComputerName.Name = "lblComputerName"
        Me.lblComputerName.Size = New System.Drawing.Size(52, 57)
        Me.lblComputerName.TabIndex = 4
        Me.lblComputerName.Text = "Label1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adsd"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = My.Resources.Resources.banner_green
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(533, 75)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'picPower
        '
        Me.picPower.BackColor = System.Drawing.Color.Transparent
        Me.picPower.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picPower.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPower.Image = My.Resources.Resources.Power
        Me.picPower.Location = New System.Drawing.Point(500, 568)
        Me.picPower.Name = "picPower"
        Me.picPower.Size = New System.Drawing.Size(25, 25)
        Me.picPower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPower.TabIndex = 5
        Me.picPower.TabStop = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(6, 392)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Update"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(532, 599)
        Me.Controls.Add(Me.panFile)
        Me.Controls.Add(Me.picHome)
        Me.Controls.Add(Me.lblDtandTm)
        Me.Controls.Add(Me.panSet)
        Me.Controls.Add(Me.panShut)
        Me.Controls.Add(Me.picSettings)
        Me.Controls.Add(Me.lblComputerName)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.picPower)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Gray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sys Information"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.panSet.ResumeLayout(False)
        Me.panShut.ResumeLayout(False)
        CType(Me.PerCPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panFile.ResumeLayout(False)
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tmrCpu As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblComputerName As System.Windows.Forms.Label
    Friend WithEvents picPower As System.Windows.Forms.PictureBox
    Friend WithEvents panShut As System.Windows.Forms.Panel
    Friend WithEvents bttnAbort As System.Windows.Forms.Button
    Friend WithEvents bttnRest As System.Windows.Forms.Button
    Friend WithEvents bttnShut As System.Windows.Forms.Button
    Friend WithEvents picSettings As System.Windows.Forms.PictureBox
    Friend WithEvents bttnAbout As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents panSet As System.Windows.Forms.Panel
    Friend WithEvents prsRM As System.Windows.Forms.ProgressBar
    Friend WithEvents tmrRAM As System.Windows.Forms.Timer
    Friend WithEvents lblRm As System.Windows.Forms.Label
    Friend WithEvents lblOsNm As System.Windows.Forms.Label
    Friend WithEvents lblRegOrgan As System.Windows.Forms.Label
    Friend WithEvents lblRegUser As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents prsCPUUsge As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCpuUsage As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProcessor As System.Windows.Forms.Label
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents lblGraphicCard As System.Windows.Forms.Label
    Friend WithEvents PerCPU As System.Diagnostics.PerformanceCounter
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents lblnm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblUpdateIn As System.Windows.Forms.Label
    Friend WithEvents tmrUpdateIN As System.Windows.Forms.Timer
    Friend WithEvents bttnUpdate As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ProgramsLvw As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblDtandTm As System.Windows.Forms.Label
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lstPartitions As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lstHarddisks As System.Windows.Forms.ListBox
    Friend WithEvents prsUsdSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents prsFreeSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents lblUsedSpace As System.Windows.Forms.Label
    Friend WithEvents lblfree As System.Windows.Forms.Label
    Friend WithEvents lblformat As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents picHome As System.Windows.Forms.PictureBox
    Friend WithEvents panFile As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents bttnExt As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents lblRegOrgan2 As System.Windows.Forms.Label
    Friend WithEvents lblRegOwn2 As System.Windows.Forms.Label
    Friend WithEvents lbloper As System.Windows.Forms.Label
    Friend WithEvents lblInsDt As System.Windows.Forms.Label
    Friend WithEvents lblType1 As System.Windows.Forms.Label
    Friend WithEvents lblBuildNum As System.Windows.Forms.Label
    Friend WithEvents lblser As System.Windows.Forms.Label
    Friend WithEvents lblManu As System.Windows.Forms.Label
    Friend WithEvents lblLastBootUpTime As System.Windows.Forms.Label
    Friend WithEvents lblCsdVersion As System.Windows.Forms.Label
    Friend WithEvents lblOsVersion As System.Windows.Forms.Label
    Friend WithEvents lblOsArchitec As System.Windows.Forms.Label
    Friend WithEvents lblCsName As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMoSerial As System.Windows.Forms.Label
    Friend WithEvents lblmomanu As System.Windows.Forms.Label
    Friend WithEvents lblMoModel As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblbiosver As System.Windows.Forms.Label
    Friend WithEvents lblbiosmanu As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblIpAddress As System.Windows.Forms.Label
    Friend WithEvents lblInternetCon As System.Windows.Forms.Label
    Friend WithEvents lblbiosReleDt As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCPUSocket As System.Windows.Forms.Label
    Friend WithEvents lblCPUVersion As System.Windows.Forms.Label
    Friend WithEvents lblNoOfLP As System.Windows.Forms.Label
    Friend WithEvents lblNoOfCrs As System.Windows.Forms.Label
    Friend WithEvents lblCPUManuf As System.Windows.Forms.Label
    Friend WithEvents lblCPUNm As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDisFreq As System.Windows.Forms.Label
    Friend WithEvents lblVidoDevi As System.Windows.Forms.Label
    Friend WithEvents lblDisWdth As System.Windows.Forms.Label
    Friend WithEvents lblVidoAdpRM As System.Windows.Forms.Label
    Friend WithEvents lblDisHght As System.Windows.Forms.Label
    Friend WithEvents lblBPP As System.Windows.Forms.Label
    Friend WithEvents lblVidodriVer As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblDisDriDt As System.Windows.Forms.Label
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
End Namespace
