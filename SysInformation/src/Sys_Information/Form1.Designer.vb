Imports System
Imports System.Convert
Imports Microsoft.Win32
Imports System.Management
Imports System.Diagnostics
Imports System.Threading

Namespace Sys_Information
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SysInfoPic = New System.Windows.Forms.PictureBox()
        Me.h1 = New System.Windows.Forms.Label()
        Me.h2 = New System.Windows.Forms.Label()
        Me.h3 = New System.Windows.Forms.Label()
        Me.toolrefbut = New System.Windows.Forms.PictureBox()
        Me.toolinfobut = New System.Windows.Forms.PictureBox()
        Me.lblchfrUp = New System.Windows.Forms.Label()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.lblUpdateIn = New System.Windows.Forms.Label()
        Me.bttnGen = New System.Windows.Forms.Button()
        Me.bttnSoft = New System.Windows.Forms.Button()
        Me.bttnPro = New System.Windows.Forms.Button()
        Me.bttnHrd = New System.Windows.Forms.Button()
        Me.pangen = New System.Windows.Forms.Panel()
        Me.pansoft = New System.Windows.Forms.Panel()
        Me.panpro = New System.Windows.Forms.Panel()
        Me.panhrd = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblOs = New System.Windows.Forms.Label()
        Me.lblRegUser = New System.Windows.Forms.Label()
        Me.lblRegOrg = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblProNm = New System.Windows.Forms.Label()
        Me.lblGraphicName = New System.Windows.Forms.Label()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.lblInter = New System.Windows.Forms.Label()
        Me.lblIp = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblCPU = New System.Windows.Forms.Label()
        Me.prsCPU = New System.Windows.Forms.ProgressBar()
        Me.lblRM = New System.Windows.Forms.Label()
        Me.prsRM = New System.Windows.Forms.ProgressBar()
        Me.lblmempr = New System.Windows.Forms.Label()
        Me.lblbat = New System.Windows.Forms.Label()
        Me.prsbat = New System.Windows.Forms.ProgressBar()
        Me.lblbatstatus = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lblNoOfSoft = New System.Windows.Forms.Label()
        Me.butsoft1 = New System.Windows.Forms.Button()
        Me.butsoft2 = New System.Windows.Forms.Button()
        Me.butsoft3 = New System.Windows.Forms.Button()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ProgramsLvw = New System.Windows.Forms.ListView()
        Me.butstartup1 = New System.Windows.Forms.Button()
        Me.butstartup2 = New System.Windows.Forms.Button()
        Me.butstartup3 = New System.Windows.Forms.Button()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.lststartup = New System.Windows.Forms.ListView()
        Me.butpro1 = New System.Windows.Forms.Button()
        Me.butpro2 = New System.Windows.Forms.Button()
        Me.butpro3 = New System.Windows.Forms.Button()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.lstproc = New System.Windows.Forms.ListView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNoOfPro = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.treeOper = New System.Windows.Forms.TreeView()
        Me.treMoNdPro = New System.Windows.Forms.TreeView()
        Me.trePro = New System.Windows.Forms.TreeView()
        Me.treeRAM = New System.Windows.Forms.TreeView()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.tresnd = New System.Windows.Forms.TreeView()
        Me.trevid = New System.Windows.Forms.TreeView()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.lstOpticalDrves = New System.Windows.Forms.ListView()
        Me.treKeyAndMou = New System.Windows.Forms.TreeView()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.trehrddsk = New System.Windows.Forms.TreeView()
        Me.lstPartitions = New System.Windows.Forms.ListBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblfree = New System.Windows.Forms.Label()
        Me.prsFreeSpace = New System.Windows.Forms.ProgressBar()
        Me.lblUsedSpace = New System.Windows.Forms.Label()
        Me.prsUsdSpace = New System.Windows.Forms.ProgressBar()
        Me.lblformat = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.treBat = New System.Windows.Forms.TreeView()
        Me.form1rcmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.bttnStopUpdateTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Skin1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Skin2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.softrcmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UninstallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchToClassicListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.procercmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EndProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.startuprcmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SwitchToClassicMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrCPU = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.perCPU = New System.Diagnostics.PerformanceCounter()
        Me.pangen.SuspendLayout()
        Me.pansoft.SuspendLayout()
        Me.panpro.SuspendLayout()
        Me.panhrd.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.form1rcmenu.SuspendLayout()
        Me.softrcmenu.SuspendLayout()
        Me.procercmenu.SuspendLayout()
        Me.startuprcmenu.SuspendLayout()
        CType(Me.SysInfoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toolrefbut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toolinfobut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SysInfoPic
        '
        Me.SysInfoPic.BackColor = System.Drawing.Color.Transparent
        Me.SysInfoPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInfoPic.Location = New System.Drawing.Point(12, 8)
        Me.SysInfoPic.Size = New System.Drawing.Size(64, 64)
        Me.SysInfoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SysInfoPic.Name = "SysInfoPic"
        Me.SysInfoPic.TabIndex = 0
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.BackColor = System.Drawing.Color.Transparent
        Me.h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.h1.ForeColor = System.Drawing.Color.White
        Me.h1.Location = New System.Drawing.Point(82, 8)
        Me.h1.Text = "Sys Information"
        Me.h1.Name = "h1"
        Me.h1.TabIndex = 1
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.BackColor = System.Drawing.Color.Transparent
        Me.h2.ForeColor = System.Drawing.Color.White
        Me.h2.Location = New System.Drawing.Point(85, 40)
        Me.h2.Text = "Know your computer"
        Me.h2.Name = "h2"
        Me.h2.TabIndex = 2
        '
        'h3
        '
        Me.h3.AutoSize = True
        Me.h3.BackColor = System.Drawing.Color.Transparent
        Me.h3.ForeColor = System.Drawing.Color.White
        Me.h3.Location = New System.Drawing.Point(85, 58)
        Me.h3.Text = ""
        Me.h3.Name = "h3"
        Me.h3.TabIndex = 3
        '
        'toolrefbut
        '
        Me.toolrefbut.BackColor = System.Drawing.Color.Transparent
        Me.toolrefbut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toolrefbut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.toolrefbut.Location = New System.Drawing.Point(570, 12)
        Me.toolrefbut.Size = New System.Drawing.Size(21, 23)
        Me.toolrefbut.Name = "toolrefbut"
        Me.toolrefbut.TabIndex = 4
        '
        'toolinfobut
        '
        Me.toolinfobut.BackColor = System.Drawing.Color.Transparent
        Me.toolinfobut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toolinfobut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.toolinfobut.Location = New System.Drawing.Point(600, 12)
        Me.toolinfobut.Size = New System.Drawing.Size(21, 23)
        Me.toolinfobut.Name = "toolinfobut"
        Me.toolinfobut.TabIndex = 5
        '
        'lblchfrUp
        '
        Me.lblchfrUp.AutoSize = True
        Me.lblchfrUp.BackColor = System.Drawing.Color.Transparent
        Me.lblchfrUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblchfrUp.ForeColor = System.Drawing.Color.White
        Me.lblchfrUp.Location = New System.Drawing.Point(500, 46)
        Me.lblchfrUp.Text = "Check for Updates"
        Me.lblchfrUp.Name = "lblchfrUp"
        Me.lblchfrUp.TabIndex = 6
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.BackColor = System.Drawing.Color.Transparent
        Me.lblstatus.ForeColor = System.Drawing.Color.White
        Me.lblstatus.Location = New System.Drawing.Point(300, 66)
        Me.lblstatus.Text = "Refreshing Data...."
        Me.lblstatus.Visible = False
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.TabIndex = 7
        '
        'lblUpdateIn
        '
        Me.lblUpdateIn.AutoSize = True
        Me.lblUpdateIn.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdateIn.ForeColor = System.Drawing.Color.White
        Me.lblUpdateIn.Location = New System.Drawing.Point(500, 66)
        Me.lblUpdateIn.Text = "Update in : 60 Sec"
        Me.lblUpdateIn.Name = "lblUpdateIn"
        Me.lblUpdateIn.TabIndex = 8
        '
        'bttnGen
        '
        Me.bttnGen.BackColor = System.Drawing.Color.White
        Me.bttnGen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnGen.ForeColor = System.Drawing.Color.Black
        Me.bttnGen.Location = New System.Drawing.Point(12, 90)
        Me.bttnGen.Size = New System.Drawing.Size(115, 28)
        Me.bttnGen.Text = "General"
        Me.bttnGen.UseVisualStyleBackColor = False
        Me.bttnGen.Name = "bttnGen"
        Me.bttnGen.TabIndex = 9
        '
        'bttnSoft
        '
        Me.bttnSoft.BackColor = System.Drawing.Color.Transparent
        Me.bttnSoft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnSoft.ForeColor = System.Drawing.Color.White
        Me.bttnSoft.Location = New System.Drawing.Point(130, 90)
        Me.bttnSoft.Size = New System.Drawing.Size(115, 28)
        Me.bttnSoft.Text = "Software"
        Me.bttnSoft.UseVisualStyleBackColor = False
        Me.bttnSoft.Name = "bttnSoft"
        Me.bttnSoft.TabIndex = 10
        '
        'bttnPro
        '
        Me.bttnPro.BackColor = System.Drawing.Color.Transparent
        Me.bttnPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnPro.ForeColor = System.Drawing.Color.White
        Me.bttnPro.Location = New System.Drawing.Point(248, 90)
        Me.bttnPro.Size = New System.Drawing.Size(115, 28)
        Me.bttnPro.Text = "Processes"
        Me.bttnPro.UseVisualStyleBackColor = False
        Me.bttnPro.Name = "bttnPro"
        Me.bttnPro.TabIndex = 11
        '
        'bttnHrd
        '
        Me.bttnHrd.BackColor = System.Drawing.Color.Transparent
        Me.bttnHrd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnHrd.ForeColor = System.Drawing.Color.White
        Me.bttnHrd.Location = New System.Drawing.Point(366, 90)
        Me.bttnHrd.Size = New System.Drawing.Size(115, 28)
        Me.bttnHrd.Text = "Hardware"
        Me.bttnHrd.UseVisualStyleBackColor = False
        Me.bttnHrd.Name = "bttnHrd"
        Me.bttnHrd.TabIndex = 12
        '
        'pangen
        '
        Me.pangen.Controls.Add(Me.GroupBox1)
        Me.pangen.Controls.Add(Me.GroupBox2)
        Me.pangen.Controls.Add(Me.GroupBox3)
        Me.pangen.Controls.Add(Me.lblbat)
        Me.pangen.Controls.Add(Me.prsbat)
        Me.pangen.Controls.Add(Me.lblbatstatus)
        Me.pangen.Controls.Add(Me.PictureBox1)
        Me.pangen.BackColor = System.Drawing.Color.White
        Me.pangen.Location = New System.Drawing.Point(12, 118)
        Me.pangen.Size = New System.Drawing.Size(610, 380)
        Me.pangen.Name = "pangen"
        Me.pangen.TabIndex = 13
        '
        'pansoft
        '
        Me.pansoft.Controls.Add(Me.TabControl3)
        Me.pansoft.BackColor = System.Drawing.Color.White
        Me.pansoft.Location = New System.Drawing.Point(12, 118)
        Me.pansoft.Size = New System.Drawing.Size(610, 380)
        Me.pansoft.Name = "pansoft"
        Me.pansoft.TabIndex = 14
        '
        'panpro
        '
        Me.panpro.Controls.Add(Me.butpro1)
        Me.panpro.Controls.Add(Me.butpro2)
        Me.panpro.Controls.Add(Me.butpro3)
        Me.panpro.Controls.Add(Me.lstproc)
        Me.panpro.Controls.Add(Me.Label1)
        Me.panpro.Controls.Add(Me.lblNoOfPro)
        Me.panpro.Controls.Add(Me.Button11)
        Me.panpro.BackColor = System.Drawing.Color.White
        Me.panpro.Location = New System.Drawing.Point(12, 118)
        Me.panpro.Size = New System.Drawing.Size(610, 380)
        Me.panpro.Name = "panpro"
        Me.panpro.TabIndex = 15
        '
        'panhrd
        '
        Me.panhrd.Controls.Add(Me.TabControl1)
        Me.panhrd.BackColor = System.Drawing.Color.White
        Me.panhrd.Location = New System.Drawing.Point(12, 118)
        Me.panhrd.Size = New System.Drawing.Size(610, 380)
        Me.panhrd.Name = "panhrd"
        Me.panhrd.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblOs)
        Me.GroupBox1.Controls.Add(Me.lblRegUser)
        Me.GroupBox1.Controls.Add(Me.lblRegOrg)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(594, 82)
        Me.GroupBox1.Text = "Operating System"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 0
        '
        'lblOs
        '
        Me.lblOs.AutoSize = True
        Me.lblOs.Location = New System.Drawing.Point(10, 20)
        Me.lblOs.Text = "Os : "
        Me.lblOs.Name = "lblOs"
        Me.lblOs.TabIndex = 0
        '
        'lblRegUser
        '
        Me.lblRegUser.AutoSize = True
        Me.lblRegUser.Location = New System.Drawing.Point(10, 40)
        Me.lblRegUser.Text = "Registered User : "
        Me.lblRegUser.Name = "lblRegUser"
        Me.lblRegUser.TabIndex = 1
        '
        'lblRegOrg
        '
        Me.lblRegOrg.AutoSize = True
        Me.lblRegOrg.Location = New System.Drawing.Point(10, 60)
        Me.lblRegOrg.Text = "Registered Organization : "
        Me.lblRegOrg.Name = "lblRegOrg"
        Me.lblRegOrg.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblProNm)
        Me.GroupBox2.Controls.Add(Me.lblGraphicName)
        Me.GroupBox2.Controls.Add(Me.lblDisplay)
        Me.GroupBox2.Controls.Add(Me.lblInter)
        Me.GroupBox2.Controls.Add(Me.lblIp)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 94)
        Me.GroupBox2.Size = New System.Drawing.Size(594, 122)
        Me.GroupBox2.Text = "Hardware and Network"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 1
        '
        'lblProNm
        '
        Me.lblProNm.AutoSize = True
        Me.lblProNm.Location = New System.Drawing.Point(10, 20)
        Me.lblProNm.Text = "Processor : "
        Me.lblProNm.Name = "lblProNm"
        Me.lblProNm.TabIndex = 0
        '
        'lblGraphicName
        '
        Me.lblGraphicName.AutoSize = True
        Me.lblGraphicName.Location = New System.Drawing.Point(10, 40)
        Me.lblGraphicName.Text = "Graphic Card : "
        Me.lblGraphicName.Name = "lblGraphicName"
        Me.lblGraphicName.TabIndex = 1
        '
        'lblDisplay
        '
        Me.lblDisplay.AutoSize = True
        Me.lblDisplay.Location = New System.Drawing.Point(10, 60)
        Me.lblDisplay.Text = "Display : "
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.TabIndex = 2
        '
        'lblInter
        '
        Me.lblInter.AutoSize = True
        Me.lblInter.Location = New System.Drawing.Point(10, 80)
        Me.lblInter.Text = "Internet : "
        Me.lblInter.Name = "lblInter"
        Me.lblInter.TabIndex = 3
        '
        'lblIp
        '
        Me.lblIp.AutoSize = True
        Me.lblIp.Location = New System.Drawing.Point(10, 100)
        Me.lblIp.Text = "IP Address : "
        Me.lblIp.Name = "lblIp"
        Me.lblIp.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblCPU)
        Me.GroupBox3.Controls.Add(Me.prsCPU)
        Me.GroupBox3.Controls.Add(Me.lblRM)
        Me.GroupBox3.Controls.Add(Me.prsRM)
        Me.GroupBox3.Controls.Add(Me.lblmempr)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 222)
        Me.GroupBox3.Size = New System.Drawing.Size(594, 100)
        Me.GroupBox3.Text = "Usage"
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 2
        '
        'lblCPU
        '
        Me.lblCPU.AutoSize = True
        Me.lblCPU.Location = New System.Drawing.Point(10, 20)
        Me.lblCPU.Text = "CPU Usage : "
        Me.lblCPU.Name = "lblCPU"
        Me.lblCPU.TabIndex = 0
        '
        'prsCPU
        '
        Me.prsCPU.Location = New System.Drawing.Point(10, 38)
        Me.prsCPU.Size = New System.Drawing.Size(500, 16)
        Me.prsCPU.Name = "prsCPU"
        Me.prsCPU.TabIndex = 1
        '
        'lblRM
        '
        Me.lblRM.AutoSize = True
        Me.lblRM.Location = New System.Drawing.Point(10, 58)
        Me.lblRM.Text = "Ram : "
        Me.lblRM.Name = "lblRM"
        Me.lblRM.TabIndex = 2
        '
        'prsRM
        '
        Me.prsRM.Location = New System.Drawing.Point(10, 76)
        Me.prsRM.Size = New System.Drawing.Size(500, 16)
        Me.prsRM.Name = "prsRM"
        Me.prsRM.TabIndex = 3
        '
        'lblmempr
        '
        Me.lblmempr.AutoSize = True
        Me.lblmempr.Location = New System.Drawing.Point(520, 77)
        Me.lblmempr.Text = "0 %"
        Me.lblmempr.Name = "lblmempr"
        Me.lblmempr.TabIndex = 4
        '
        'lblbat
        '
        Me.lblbat.AutoSize = True
        Me.lblbat.Location = New System.Drawing.Point(8, 336)
        Me.lblbat.Text = "Battery"
        Me.lblbat.Name = "lblbat"
        Me.lblbat.TabIndex = 3
        '
        'prsbat
        '
        Me.prsbat.Location = New System.Drawing.Point(70, 334)
        Me.prsbat.Size = New System.Drawing.Size(300, 18)
        Me.prsbat.Name = "prsbat"
        Me.prsbat.TabIndex = 4
        '
        'lblbatstatus
        '
        Me.lblbatstatus.AutoSize = True
        Me.lblbatstatus.Location = New System.Drawing.Point(380, 336)
        Me.lblbatstatus.Text = "Battery : "
        Me.lblbatstatus.Name = "lblbatstatus"
        Me.lblbatstatus.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(570, 330)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabIndex = 6
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lblNoOfSoft)
        Me.TabPage6.Controls.Add(Me.butsoft1)
        Me.TabPage6.Controls.Add(Me.butsoft2)
        Me.TabPage6.Controls.Add(Me.butsoft3)
        Me.TabPage6.Controls.Add(Me.ProgramsLvw)
        Me.TabPage6.Text = "Installed Programs"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabPage6.Name = "TabPage6"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.butstartup1)
        Me.TabPage7.Controls.Add(Me.butstartup2)
        Me.TabPage7.Controls.Add(Me.butstartup3)
        Me.TabPage7.Controls.Add(Me.lststartup)
        Me.TabPage7.Text = "Startup Programs"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.TabPage7.Name = "TabPage7"
        '
        'lblNoOfSoft
        '
        Me.lblNoOfSoft.AutoSize = True
        Me.lblNoOfSoft.Location = New System.Drawing.Point(4, 3)
        Me.lblNoOfSoft.Text = "0"
        Me.lblNoOfSoft.Name = "lblNoOfSoft"
        Me.lblNoOfSoft.TabIndex = 0
        '
        'butsoft1
        '
        Me.butsoft1.Location = New System.Drawing.Point(0, 20)
        Me.butsoft1.Size = New System.Drawing.Size(250, 22)
        Me.butsoft1.Text = "Name"
        Me.butsoft1.UseVisualStyleBackColor = True
        Me.butsoft1.Name = "butsoft1"
        Me.butsoft1.TabIndex = 1
        '
        'butsoft2
        '
        Me.butsoft2.Location = New System.Drawing.Point(250, 20)
        Me.butsoft2.Size = New System.Drawing.Size(150, 22)
        Me.butsoft2.Text = "Version"
        Me.butsoft2.UseVisualStyleBackColor = True
        Me.butsoft2.Name = "butsoft2"
        Me.butsoft2.TabIndex = 2
        '
        'butsoft3
        '
        Me.butsoft3.Location = New System.Drawing.Point(400, 20)
        Me.butsoft3.Size = New System.Drawing.Size(194, 22)
        Me.butsoft3.Text = "Publisher"
        Me.butsoft3.UseVisualStyleBackColor = True
        Me.butsoft3.Name = "butsoft3"
        Me.butsoft3.TabIndex = 3
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 246
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Version"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Publisher"
        Me.ColumnHeader13.Width = 170
        '
        'ProgramsLvw
        '
        Me.ProgramsLvw.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader13})
        Me.ProgramsLvw.ContextMenuStrip = Me.softrcmenu
        Me.ProgramsLvw.FullRowSelect = True
        Me.ProgramsLvw.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ProgramsLvw.Location = New System.Drawing.Point(0, 42)
        Me.ProgramsLvw.MultiSelect = False
        Me.ProgramsLvw.Size = New System.Drawing.Size(594, 308)
        Me.ProgramsLvw.UseCompatibleStateImageBehavior = False
        Me.ProgramsLvw.View = System.Windows.Forms.View.Details
        Me.ProgramsLvw.Name = "ProgramsLvw"
        Me.ProgramsLvw.TabIndex = 4
        '
        'butstartup1
        '
        Me.butstartup1.Location = New System.Drawing.Point(0, 2)
        Me.butstartup1.Size = New System.Drawing.Size(200, 22)
        Me.butstartup1.Text = "Name"
        Me.butstartup1.UseVisualStyleBackColor = True
        Me.butstartup1.Name = "butstartup1"
        Me.butstartup1.TabIndex = 0
        '
        'butstartup2
        '
        Me.butstartup2.Location = New System.Drawing.Point(200, 2)
        Me.butstartup2.Size = New System.Drawing.Size(250, 22)
        Me.butstartup2.Text = "Command"
        Me.butstartup2.UseVisualStyleBackColor = True
        Me.butstartup2.Name = "butstartup2"
        Me.butstartup2.TabIndex = 1
        '
        'butstartup3
        '
        Me.butstartup3.Location = New System.Drawing.Point(450, 2)
        Me.butstartup3.Size = New System.Drawing.Size(144, 22)
        Me.butstartup3.Text = "User"
        Me.butstartup3.UseVisualStyleBackColor = True
        Me.butstartup3.Name = "butstartup3"
        Me.butstartup3.TabIndex = 2
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Name"
        Me.ColumnHeader5.Width = 196
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Command"
        Me.ColumnHeader6.Width = 250
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "User"
        Me.ColumnHeader9.Width = 130
        '
        'lststartup
        '
        Me.lststartup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader9})
        Me.lststartup.ContextMenuStrip = Me.startuprcmenu
        Me.lststartup.FullRowSelect = True
        Me.lststartup.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lststartup.Location = New System.Drawing.Point(0, 24)
        Me.lststartup.MultiSelect = False
        Me.lststartup.Size = New System.Drawing.Size(594, 303)
        Me.lststartup.UseCompatibleStateImageBehavior = False
        Me.lststartup.View = System.Windows.Forms.View.Details
        Me.lststartup.Name = "lststartup"
        Me.lststartup.TabIndex = 3
        '
        'butpro1
        '
        Me.butpro1.Location = New System.Drawing.Point(0, 0)
        Me.butpro1.Size = New System.Drawing.Size(300, 22)
        Me.butpro1.Text = "Process Name"
        Me.butpro1.UseVisualStyleBackColor = True
        Me.butpro1.Name = "butpro1"
        Me.butpro1.TabIndex = 0
        '
        'butpro2
        '
        Me.butpro2.Location = New System.Drawing.Point(300, 0)
        Me.butpro2.Size = New System.Drawing.Size(150, 22)
        Me.butpro2.Text = "Memory (KB)"
        Me.butpro2.UseVisualStyleBackColor = True
        Me.butpro2.Name = "butpro2"
        Me.butpro2.TabIndex = 1
        '
        'butpro3
        '
        Me.butpro3.Location = New System.Drawing.Point(450, 0)
        Me.butpro3.Size = New System.Drawing.Size(160, 22)
        Me.butpro3.Text = "Process ID"
        Me.butpro3.UseVisualStyleBackColor = True
        Me.butpro3.Name = "butpro3"
        Me.butpro3.TabIndex = 2
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Process Name"
        Me.ColumnHeader7.Width = 296
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Memory (KB)"
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Process ID"
        Me.ColumnHeader4.Width = 140
        '
        'lstproc
        '
        Me.lstproc.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader4})
        Me.lstproc.ContextMenuStrip = Me.procercmenu
        Me.lstproc.FullRowSelect = True
        Me.lstproc.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstproc.Location = New System.Drawing.Point(0, 22)
        Me.lstproc.MultiSelect = False
        Me.lstproc.Size = New System.Drawing.Size(610, 320)
        Me.lstproc.UseCompatibleStateImageBehavior = False
        Me.lstproc.View = System.Windows.Forms.View.Details
        Me.lstproc.Name = "lstproc"
        Me.lstproc.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 352)
        Me.Label1.Text = "Processes Running :"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 4
        '
        'lblNoOfPro
        '
        Me.lblNoOfPro.AutoSize = True
        Me.lblNoOfPro.Location = New System.Drawing.Point(120, 352)
        Me.lblNoOfPro.Text = "0"
        Me.lblNoOfPro.Name = "lblNoOfPro"
        Me.lblNoOfPro.TabIndex = 5
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(530, 347)
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.Text = "Refresh"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 6
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.treeOper)
        Me.TabPage1.Text = "Operating System"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Name = "TabPage1"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.treMoNdPro)
        Me.TabPage5.Text = "Board and BIOS"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.TabPage5.Name = "TabPage5"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.trePro)
        Me.TabPage8.Text = "Processor"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.TabPage8.Name = "TabPage8"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.treeRAM)
        Me.TabPage9.Controls.Add(Me.PictureBox4)
        Me.TabPage9.Text = "Memory"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.TabPage9.Name = "TabPage9"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.tresnd)
        Me.TabPage10.Controls.Add(Me.trevid)
        Me.TabPage10.Controls.Add(Me.PictureBox3)
        Me.TabPage10.Text = "Video and Sound"
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.TabPage10.Name = "TabPage10"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.lstOpticalDrves)
        Me.TabPage13.Controls.Add(Me.treKeyAndMou)
        Me.TabPage13.Controls.Add(Me.PictureBox5)
        Me.TabPage13.Text = "Input and Drives"
        Me.TabPage13.UseVisualStyleBackColor = True
        Me.TabPage13.Name = "TabPage13"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Text = "Disks"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Name = "TabPage2"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.treBat)
        Me.TabPage11.Text = "Battery"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.TabPage11.Name = "TabPage11"
        '
        'treeOper
        '
        Me.treeOper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeOper.Name = "treeOper"
        Me.treeOper.TabIndex = 0
        '
        'treMoNdPro
        '
        Me.treMoNdPro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treMoNdPro.Name = "treMoNdPro"
        Me.treMoNdPro.TabIndex = 0
        '
        'trePro
        '
        Me.trePro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trePro.Name = "trePro"
        Me.trePro.TabIndex = 0
        '
        'treeRAM
        '
        Me.treeRAM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeRAM.Name = "treeRAM"
        Me.treeRAM.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox4.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabIndex = 1
        '
        'tresnd
        '
        Me.tresnd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tresnd.Name = "tresnd"
        Me.tresnd.TabIndex = 0
        '
        'trevid
        '
        Me.trevid.Dock = System.Windows.Forms.DockStyle.Top
        Me.trevid.Size = New System.Drawing.Size(596, 180)
        Me.trevid.Name = "trevid"
        Me.trevid.TabIndex = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox3.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabIndex = 2
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Optical Drive"
        Me.ColumnHeader10.Width = 300
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Id"
        Me.ColumnHeader12.Width = 100
        '
        'lstOpticalDrves
        '
        Me.lstOpticalDrves.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader12})
        Me.lstOpticalDrves.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstOpticalDrves.FullRowSelect = True
        Me.lstOpticalDrves.UseCompatibleStateImageBehavior = False
        Me.lstOpticalDrves.View = System.Windows.Forms.View.Details
        Me.lstOpticalDrves.Name = "lstOpticalDrves"
        Me.lstOpticalDrves.TabIndex = 0
        '
        'treKeyAndMou
        '
        Me.treKeyAndMou.Dock = System.Windows.Forms.DockStyle.Top
        Me.treKeyAndMou.Size = New System.Drawing.Size(596, 180)
        Me.treKeyAndMou.Name = "treKeyAndMou"
        Me.treKeyAndMou.TabIndex = 1
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox5.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabIndex = 2
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.trehrddsk)
        Me.TabPage3.Text = "Hard Disks"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Name = "TabPage3"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lstPartitions)
        Me.TabPage4.Controls.Add(Me.lblTotal)
        Me.TabPage4.Controls.Add(Me.lblfree)
        Me.TabPage4.Controls.Add(Me.prsFreeSpace)
        Me.TabPage4.Controls.Add(Me.lblUsedSpace)
        Me.TabPage4.Controls.Add(Me.prsUsdSpace)
        Me.TabPage4.Controls.Add(Me.lblformat)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Text = "Partitions"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Name = "TabPage4"
        '
        'trehrddsk
        '
        Me.trehrddsk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trehrddsk.Name = "trehrddsk"
        Me.trehrddsk.TabIndex = 0
        '
        'lstPartitions
        '
        Me.lstPartitions.FormattingEnabled = True
        Me.lstPartitions.Location = New System.Drawing.Point(6, 6)
        Me.lstPartitions.Size = New System.Drawing.Size(150, 290)
        Me.lstPartitions.Name = "lstPartitions"
        Me.lstPartitions.TabIndex = 0
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(170, 10)
        Me.lblTotal.Text = "Total Space: "
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 1
        '
        'lblfree
        '
        Me.lblfree.AutoSize = True
        Me.lblfree.Location = New System.Drawing.Point(170, 40)
        Me.lblfree.Text = "Free Space: "
        Me.lblfree.Name = "lblfree"
        Me.lblfree.TabIndex = 2
        '
        'prsFreeSpace
        '
        Me.prsFreeSpace.Location = New System.Drawing.Point(170, 60)
        Me.prsFreeSpace.Size = New System.Drawing.Size(300, 18)
        Me.prsFreeSpace.Name = "prsFreeSpace"
        Me.prsFreeSpace.TabIndex = 3
        '
        'lblUsedSpace
        '
        Me.lblUsedSpace.AutoSize = True
        Me.lblUsedSpace.Location = New System.Drawing.Point(170, 90)
        Me.lblUsedSpace.Text = "Used Space: "
        Me.lblUsedSpace.Name = "lblUsedSpace"
        Me.lblUsedSpace.TabIndex = 4
        '
        'prsUsdSpace
        '
        Me.prsUsdSpace.Location = New System.Drawing.Point(170, 110)
        Me.prsUsdSpace.Size = New System.Drawing.Size(300, 18)
        Me.prsUsdSpace.Name = "prsUsdSpace"
        Me.prsUsdSpace.TabIndex = 5
        '
        'lblformat
        '
        Me.lblformat.AutoSize = True
        Me.lblformat.Location = New System.Drawing.Point(170, 140)
        Me.lblformat.Text = "Drive Format: "
        Me.lblformat.Name = "lblformat"
        Me.lblformat.TabIndex = 6
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(170, 170)
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabIndex = 7
        '
        'treBat
        '
        Me.treBat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treBat.Name = "treBat"
        Me.treBat.TabIndex = 0
        '
        'form1rcmenu
        '
        Me.form1rcmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bttnStopUpdateTimer, Me.RefreshToolStripMenuItem, Me.CreateReportToolStripMenuItem, Me.SkinToolStripMenuItem})
        Me.form1rcmenu.Name = "form1rcmenu"
        Me.form1rcmenu.Size = New System.Drawing.Size(181, 92)
        '
        'bttnStopUpdateTimer
        '
        Me.bttnStopUpdateTimer.Name = "bttnStopUpdateTimer"
        Me.bttnStopUpdateTimer.Size = New System.Drawing.Size(180, 22)
        Me.bttnStopUpdateTimer.Text = "Stop Update Timer"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RefreshToolStripMenuItem.Text = "&Refresh"
        '
        'CreateReportToolStripMenuItem
        '
        Me.CreateReportToolStripMenuItem.Name = "CreateReportToolStripMenuItem"
        Me.CreateReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CreateReportToolStripMenuItem.Text = "Create Re&port"
        '
        'SkinToolStripMenuItem
        '
        Me.SkinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Skin1ToolStripMenuItem, Me.Skin2ToolStripMenuItem})
        Me.SkinToolStripMenuItem.Name = "SkinToolStripMenuItem"
        Me.SkinToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SkinToolStripMenuItem.Text = "&Skin"
        '
        'Skin1ToolStripMenuItem
        '
        Me.Skin1ToolStripMenuItem.Name = "Skin1ToolStripMenuItem"
        Me.Skin1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Skin1ToolStripMenuItem.Text = "Skin &1"
        '
        'Skin2ToolStripMenuItem
        '
        Me.Skin2ToolStripMenuItem.Name = "Skin2ToolStripMenuItem"
        Me.Skin2ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Skin2ToolStripMenuItem.Text = "Skin &2"
        '
        'softrcmenu
        '
        Me.softrcmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UninstallToolStripMenuItem, Me.SwitchToClassicListToolStripMenuItem})
        Me.softrcmenu.Name = "softrcmenu"
        Me.softrcmenu.Size = New System.Drawing.Size(181, 48)
        '
        'UninstallToolStripMenuItem
        '
        Me.UninstallToolStripMenuItem.Name = "UninstallToolStripMenuItem"
        Me.UninstallToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UninstallToolStripMenuItem.Text = "&Uninstall"
        '
        'SwitchToClassicListToolStripMenuItem
        '
        Me.SwitchToClassicListToolStripMenuItem.Name = "SwitchToClassicListToolStripMenuItem"
        Me.SwitchToClassicListToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SwitchToClassicListToolStripMenuItem.Text = "Switch to &Classic List"
        '
        'procercmenu
        '
        Me.procercmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EndProcessToolStripMenuItem})
        Me.procercmenu.Name = "procercmenu"
        Me.procercmenu.Size = New System.Drawing.Size(181, 26)
        '
        'EndProcessToolStripMenuItem
        '
        Me.EndProcessToolStripMenuItem.Name = "EndProcessToolStripMenuItem"
        Me.EndProcessToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EndProcessToolStripMenuItem.Text = "&End Process"
        '
        'startuprcmenu
        '
        Me.startuprcmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwitchToClassicMenuToolStripMenuItem})
        Me.startuprcmenu.Name = "startuprcmenu"
        Me.startuprcmenu.Size = New System.Drawing.Size(181, 26)
        '
        'SwitchToClassicMenuToolStripMenuItem
        '
        Me.SwitchToClassicMenuToolStripMenuItem.Name = "SwitchToClassicMenuToolStripMenuItem"
        Me.SwitchToClassicMenuToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SwitchToClassicMenuToolStripMenuItem.Text = "Switch to &Classic List"
        '
        'tmrCPU
        '
        Me.tmrCPU.Interval = 1000
        '
        'tmrRM
        '
        Me.tmrRM.Interval = 1000
        '
        'tmrUpdate
        '
        Me.tmrUpdate.Interval = 1000
        '
        'perCPU
        '
        Me.perCPU.CategoryName = "Processor"
        Me.perCPU.CounterName = "% Processor Time"
        Me.perCPU.InstanceName = "_Total"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(634, 510)
        Me.ContextMenuStrip = Me.form1rcmenu
        Me.Controls.Add(Me.SysInfoPic)
        Me.Controls.Add(Me.h1)
        Me.Controls.Add(Me.h2)
        Me.Controls.Add(Me.h3)
        Me.Controls.Add(Me.toolrefbut)
        Me.Controls.Add(Me.toolinfobut)
        Me.Controls.Add(Me.lblchfrUp)
        Me.Controls.Add(Me.lblstatus)
        Me.Controls.Add(Me.lblUpdateIn)
        Me.Controls.Add(Me.bttnGen)
        Me.Controls.Add(Me.bttnSoft)
        Me.Controls.Add(Me.bttnPro)
        Me.Controls.Add(Me.bttnHrd)
        Me.Controls.Add(Me.pangen)
        Me.Controls.Add(Me.pansoft)
        Me.Controls.Add(Me.panpro)
        Me.Controls.Add(Me.panhrd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sys Information"
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.panhrd.ResumeLayout(False)
        Me.panhrd.PerformLayout()
        Me.panpro.ResumeLayout(False)
        Me.panpro.PerformLayout()
        Me.pansoft.ResumeLayout(False)
        Me.pansoft.PerformLayout()
        Me.pangen.ResumeLayout(False)
        Me.pangen.PerformLayout()
        Me.form1rcmenu.ResumeLayout(False)
        Me.softrcmenu.ResumeLayout(False)
        Me.procercmenu.ResumeLayout(False)
        Me.startuprcmenu.ResumeLayout(False)
        CType(Me.SysInfoPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toolrefbut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toolinfobut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents toolrefbut As System.Windows.Forms.PictureBox
    Friend WithEvents toolinfobut As System.Windows.Forms.PictureBox
    Friend WithEvents h3 As System.Windows.Forms.Label
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents SysInfoPic As System.Windows.Forms.PictureBox
    Friend WithEvents pangen As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRegOrg As System.Windows.Forms.Label
    Friend WithEvents lblRegUser As System.Windows.Forms.Label
    Friend WithEvents lblOs As System.Windows.Forms.Label
    Friend WithEvents lblchfrUp As System.Windows.Forms.Label
    Friend WithEvents bttnGen As System.Windows.Forms.Button
    Friend WithEvents bttnSoft As System.Windows.Forms.Button
    Friend WithEvents bttnPro As System.Windows.Forms.Button
    Friend WithEvents bttnHrd As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGraphicName As System.Windows.Forms.Label
    Friend WithEvents lblIp As System.Windows.Forms.Label
    Friend WithEvents lblInter As System.Windows.Forms.Label
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents prsCPU As System.Windows.Forms.ProgressBar
    Friend WithEvents prsRM As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCPU As System.Windows.Forms.Label
    Friend WithEvents lblRM As System.Windows.Forms.Label
    Friend WithEvents tmrRM As System.Windows.Forms.Timer
    Friend WithEvents tmrCPU As System.Windows.Forms.Timer
    Friend WithEvents perCPU As System.Diagnostics.PerformanceCounter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pansoft As System.Windows.Forms.Panel
    Friend WithEvents panpro As System.Windows.Forms.Panel
    Friend WithEvents panhrd As System.Windows.Forms.Panel
    Friend WithEvents treeOper As System.Windows.Forms.TreeView
    Friend WithEvents trehrddsk As System.Windows.Forms.TreeView
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lstPartitions As System.Windows.Forms.ListBox
    Friend WithEvents lblfree As System.Windows.Forms.Label
    Friend WithEvents prsUsdSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents lblformat As System.Windows.Forms.Label
    Friend WithEvents lblUsedSpace As System.Windows.Forms.Label
    Friend WithEvents prsFreeSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents treMoNdPro As System.Windows.Forms.TreeView
    Friend WithEvents lblmempr As System.Windows.Forms.Label
    Friend WithEvents butpro2 As System.Windows.Forms.Button
    Friend WithEvents butpro3 As System.Windows.Forms.Button
    Friend WithEvents butpro1 As System.Windows.Forms.Button
    Friend WithEvents lstproc As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents butstartup1 As System.Windows.Forms.Button
    Friend WithEvents butstartup2 As System.Windows.Forms.Button
    Friend WithEvents butstartup3 As System.Windows.Forms.Button
    Friend WithEvents lststartup As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblProNm As System.Windows.Forms.Label
    Friend WithEvents lblstatus As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents prsbat As System.Windows.Forms.ProgressBar
    Friend WithEvents lblbat As System.Windows.Forms.Label
    Friend WithEvents lblbatstatus As System.Windows.Forms.Label
    Friend WithEvents butsoft1 As System.Windows.Forms.Button
    Friend WithEvents butsoft2 As System.Windows.Forms.Button
    Friend WithEvents butsoft3 As System.Windows.Forms.Button
    Friend WithEvents lblNoOfSoft As System.Windows.Forms.Label
    Friend WithEvents lblNoOfPro As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents trePro As System.Windows.Forms.TreeView
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents treeRAM As System.Windows.Forms.TreeView
    Friend WithEvents trevid As System.Windows.Forms.TreeView
    Friend WithEvents tresnd As System.Windows.Forms.TreeView
    Friend WithEvents lstOpticalDrves As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents treKeyAndMou As System.Windows.Forms.TreeView
    Friend WithEvents lblUpdateIn As System.Windows.Forms.Label
    Friend WithEvents tmrUpdate As System.Windows.Forms.Timer
    Friend WithEvents form1rcmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents bttnStopUpdateTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents treBat As System.Windows.Forms.TreeView
    Friend WithEvents softrcmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UninstallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents procercmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EndProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents startuprcmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SwitchToClassicMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchToClassicListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Skin1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Skin2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramsLvw As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader

    Dim counter As Integer = 60

End Class
End Namespace
