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
    Friend WithEvents SwitchToClassicddelst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchToClassicListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Skin1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Skin2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramsLvw As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader

    Dim counte As Integer = 60

End Class
End Namespace
