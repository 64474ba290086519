' Handlers on this part of Form1 show disk usage for the selected partition and run a countdown
' that reloads the form's data. They also drive the process and installed-software lists through
' Functiod, and switch layouts and skins. The nested clsWMI class gathers hardware and OS details.
' The tick handler and the Refresh menu share the form field counter, and each resets it to 60
' after calling Form1_Shown. The context-menu Opening handlers enable End Process and Uninstall
' only when their list has a selection, which lets the click handlers act without checking. clsWMI
' runs ten WMI queries once, in its constructor, and exposes the cached results as read-only
' properties.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports Microsoft
Imports System.Management
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.ComponentModel

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the selected partition name and fills the space labels and both progress bars. Sizes
    ''' are converted from bytes to gigabytes by dividing by 1024 three times, then rounded to two
    ''' places. Free, Total and the percentages are held as strings and are converted back to
    ''' numbers implicitly when used in arithmetic.
    ''' </summary>
    Private Sub lstPartitions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPartitions.SelectedIndexChanged
        Dim DriveName As String = lstPartitions.SelectedItem
        Dim DriveFormat As String
        ' SelectedItem is Nothing when no item is selected. In Visual Basic, Nothing compares
        ' equal to "" with =, so this empty branch covers both no selection and an empty entry.
        If DriveName = "" Then

        Else
            ' IsReady is false for a drive whose media is not available, and reading sizes from it
            ' would throw, so such a drive gets the Not Ready texts instead.
            If My.Computer.FileSystem.GetDriveInfo(DriveName).IsReady = True Then

                ' Example: 128849018880 free bytes / 1024 / 1024 / 1024 = 120 GB, stored as "120".
                Dim Free As String = Math.Round((My.Computer.FileSystem.GetDriveInfo(DriveName).AvailableFreeSpace / 1024 / 1024 / 1024), 2)

                Dim Total As String = Math.Round((My.Computer.FileSystem.GetDriveInfo(DriveName).TotalSize / 1024 / 1024 / 1024), 2)
                Dim Used As String
                Dim Freepercent As String
                Dim Usedpercent As String
                lblTotal.Text = "Total Space: " & Total & " GB"
                ' With Free 120 and Total 500, Freepercent = Round(24) = 24. Rounding to a whole
                ' number lets the value feed a progress bar directly.
                Freepercent = Math.Round(((Free / Total) * 100), 0)
                lblfree.Text = "Free Space: " & Free & " GB ( " & Freepercent & " % Free )"
                DriveFormat = My.Computer.FileSystem.GetDriveInfo(DriveName).DriveFormat
                lblformat.Text = "Drive Format: " & DriveFormat
                ' Used space is total minus free. Usedpercent below is its share of the total, so
                ' 345.26 of 465.76 gives 74 %.
                Used = Total - Free
                Usedpercent = Math.Round((Used / Total) * 100, 0)
                ' The label recomputes Total - Free instead of using Used, which gives the same
                ' figure. With the numbers above it shows 380 GB and 76 %.
                lblUsedSpace.Text = "Used Space: " & (Total - Free) & " GB ( " & Usedpercent & " % Used )"
                ' Maximum is set to 100 before Value because the percentages range over 0 to 100,
                ' and Value must lie between Minimum and Maximum.
                prsUsdSpace.Maximum = 100
                prsUsdSpace.Value = Usedpercent
                prsFreeSpace.Maximum = 100
                prsFreeSpace.Value = Freepercent

            Else
                lblfree.Text = "Free Space: Drive Not Ready"
                lblTotal.Text = "Total Space: Drive Not Ready"
                lblformat.Text = "Drive Format: Drive Not Ready"
                lblUsedSpace.Text = "Used Space: Drive Not Ready"
                ' Only Value is reset here; Maximum keeps whatever was last set.
                prsFreeSpace.Value = 0
                prsUsdSpace.Value = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each tick shows the current counter and then decrements it. When the counter reads 0, the
    ''' data is reloaded through Updat and Form1_Shown and counter restarts at 60. Example: starting
    ''' from 60, the label shows 60, 59, ... 0, so a reload happens every 61 ticks.
    ''' </summary>
    Private Sub tmrUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdate.Tick
        lblUpdateIn.Text = "Update in : " & counter & " Sec"
        If counter = 0 Then
            Updat()
            Form1_Shown(Nothing, Nothing)
            counter = 60
        Else
            counter = counter - 1
        End If

    End Sub
    ''' <summary>
    ''' A checked item means the countdown is paused. Each click flips Checked and sets
    ''' tmrUpdate.Enabled to the opposite value, which keeps the two in step.
    ''' </summary>
    Private Sub bttnStopUpdateTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnStopUpdateTimer.Click
        If bttnStopUpdateTimer.Checked = True Then
            bttnStopUpdateTimer.Checked = False
            tmrUpdate.Enabled = True
        Else
            bttnStopUpdateTimer.Checked = True
            tmrUpdate.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds everything by calling Form1_Load and then Form1_Shown with Nothing arguments, so
    ''' both handlers must cope with a null sender and e. Afterwards it restarts the countdown at 60
    ''' and clears the paused check mark.
    ''' </summary>
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        lblstatus.Text = "Refreshing Data...."
        lblstatus.Visible = True
        Form1_Load(Nothing, Nothing)
        Form1_Shown(Nothing, Nothing)
        lblstatus.Visible = False
        counter = 60
        bttnStopUpdateTimer.Checked = False
        MsgBox("Datas Refreshed", MsgBoxStyle.Information)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Clears the list before EnumerateProcess refills it, then shows the resulting item count as
    ''' the number of processes.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        lstproc.Items.Clear()
        Functiod.Processes.EnumerateProcess(lstproc)
        lblNoOfPro.Text = lstproc.Items.Count
    End Sub
    ''' <summary>
    ''' The selection check means DoubleClickEndProcess only runs with an item selected. The count
    ''' label is recounted afterwards so it matches the list as that call leaves it.
    ''' </summary>
    Private Sub lstproc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstproc.DoubleClick
        If lstproc.SelectedItems.Count <> 0 Then
            Functiod.Processes.DoubleClickEndProcess(lstproc)
            lblNoOfPro.Text = lstproc.Items.Count
        End If
    End Sub
    ''' <summary>
    ''' Chooses the uninstall routine from the string returned by getOsBitness. Only "32" and "64"
    ''' lead to an uninstall; any other value just reloads ProgramsLvw through GetInstalledPrograms
    ''' and leaves lblNoOfSoft unchanged.
    ''' </summary>
    Private Sub UninstallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UninstallToolStripMenuItem.Click
        If ProgramsLvw.SelectedItems.Count <> 0 Then
            Select Case Functiod.os.getOsBitness()
                Case "32"
                    Functiod.Softwares.UninstallSoftwares(ProgramsLvw)
                    lblNoOfSoft.Text = ProgramsLvw.Items.Count
                Case "64"
                    Functiod.Softwares.UninstallSoftwares64bit(ProgramsLvw)
                    lblNoOfSoft.Text = ProgramsLvw.Items.Count
                Case Else
                    Functiod.Softwares.GetInstalledPrograms(ProgramsLvw)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Enables Uninstall only while an item is selected; the click handler also rechecks the
    ''' selection before acting.
    ''' </summary>
    Private Sub softrcmenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles softrcmenu.Opening
        If ProgramsLvw.SelectedItems.Count <> 0 Then
            UninstallToolStripMenuItem.Enabled = True
        Else
            UninstallToolStripMenuItem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Has no selection check of its own and relies on procercmenu_Opening to disable the item when
    ''' nothing is selected. After EndProcess, the list is cleared and enumerated again so the list
    ''' and its count show the current processes.
    ''' </summary>
    Private Sub EndProcessToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndProcessToolStripMenuItem.Click
        Functiod.Processes.EndProcess(lstproc)
        lstproc.Items.Clear()
        Functiod.Processes.EnumerateProcess(lstproc)
        lblNoOfPro.Text = lstproc.Items.Count
    End Sub
    Private Sub procercmenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles procercmenu.Opening
        If lstproc.SelectedItems.Count <> 0 Then
            EndProcessToolStripMenuItem.Enabled = True
        Else
            EndProcessToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Report is shown modally, so this handler does not return until that dialog closes.
    ''' </summary>
    Private Sub CreateReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateReportToolStripMenuItem.Click
        Report.ShowDialog()
    End Sub

    ''' <summary>
    ''' Gives the startup list a taller layout: clickable headers, height 325, moved to Y 2 while
    ''' keeping its X, and the three startup buttons hidden. The values are absolute, so repeated
    ''' clicks produce the same layout.
    ''' </summary>
    Private Sub SwitchToClassicMenuToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwitchToClassicMenuToolStripMenuItem.Click
        lststartup.HeaderStyle = ColumnHeaderStyle.Clickable
        lststartup.Height = 325
        lststartup.Location = New Point(lststartup.Location.X, 2)
        butstartup1.Visible = False
        butstartup2.Visible = False
        butstartup3.Visible = False
    End Sub
    ''' <summary>
    ''' Applies the same kind of change to the programs list, but only while this item is unchecked,
    ''' and then checks it. The change therefore happens once, and nothing in this file reverts it.
    ''' </summary>
    Private Sub SwitchToClassicListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchToClassicListToolStripMenuItem.Click
        If SwitchToClassicListToolStripMenuItem.Checked = False Then
            ProgramsLvw.HeaderStyle = ColumnHeaderStyle.Clickable
            ProgramsLvw.Height = 330
            ProgramsLvw.Location = New Point(ProgramsLvw.Location.X, 20)
            butsoft1.Visible = False
            butsoft2.Visible = False
            butsoft3.Visible = False
            SwitchToClassicListToolStripMenuItem.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Stores the skin choice as "0" in My.Settings.skin and keeps the two skin items mutually
    ''' exclusive.
    ''' </summary>
    Private Sub Skin1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skin1ToolStripMenuItem.Click
        Me.BackgroundImage = My.Resources.splashcopy
        My.Settings.skin = "0"
        Skin1ToolStripMenuItem.Checked = True
        Skin2ToolStripMenuItem.Checked = False
    End Sub
    ''' <summary>
    ''' Mirror of the first skin handler, storing "1" and checking only the second item.
    ''' </summary>
    Private Sub Skin2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skin2ToolStripMenuItem.Click
        Me.BackgroundImage = My.Resources.copya
        My.Settings.skin = "1"
        Skin1ToolStripMenuItem.Checked = False
        Skin2ToolStripMenuItem.Checked = True
    End Sub
    ''' <summary>
    ''' Reads hardware and OS details through WMI once, at construction. Callers read them through
    ''' the properties, so a new instance is needed to see changed values such as the battery level.
    ''' </summary>
    Public Class clsWMI
        Private objOs, objVid, objPro, objBat, objBS, objMO, objBIOS, objDs, objPo, objKY As ManagementObjectSearcher
        ''' <summary>
        ''' objMgmt is reused as the loop variable of every query loop in New.
        ''' </summary>
        Private objMgmt As ManagementObject
        ''' <summary>
        ''' Every result is kept as a String, and WMI values are converted implicitly on assignment.
        ''' A field stays Nothing when its WMI class returns no instances.
        ''' </summary>
        Private m_RegUser, m_RegOrg, m_CSDVersion, m_OsSerial, m_OsManu, m_OsBuildNum, m_OsBuildType, m_OsVersion, m_VidConNm, m_procName, m_BatAvl, m_BatLev, m_BatStatus, m_MoProduct, m_MoManufac, m_MoSHosBrd, m_MoSRemov, m_MoSRepla, m_MoPriBstyp, m_MoSecBstyp, m_MoVersion, m_MoSerial, m_BIOSManu, m_SPriBIOS, m_SSMBIOSAvl, m_SMBIOSMajVer, m_SMBIOSMinVer, m_SMBIOSVersion, m_proManu, m_PNoOfCores, m_PNoOfLogPro, m_PRole, m_PSockDesig, m_PArchi, m_PClockSpeed, m_PDes, m_PProcessorId, m_PProcessorTyp, m_PRev, m_MaxClockSpeed, m_CPUStatus, m_ExtClock, m_L2Cachesize, m_L3Cachesize, m_VidoBPP, m_VidoAdapRM, m_VidoDrivrVer, m_frequency, m_MouseName, m_MouseManu, m_MousePNP, m_KYName, m_KYPNP, m_BatCap, m_BatTyp, m_BatDeVolt, m_BatEsRnTime As String
        ''' <summary>
        ''' Creates ten searchers and then enumerates each one with Get(). Inside a loop, every
        ''' instance overwrites the same fields, so with several keyboards, processors or video
        ''' controllers the values from the last instance returned are kept.
        ''' </summary>
        Sub New()
            objOs = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
            objVid = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            objPro = New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            objBat = New ManagementObjectSearcher("SELECT * FROM Win32_Battery")
            objBS = New ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard")
            objMO = New ManagementObjectSearcher("SELECT * FROM Win32_MotherboardDevice")
            objBIOS = New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
            objDs = New ManagementObjectSearcher("SELECT * FROM Win32_DisplayConfiguration")
            objPo = New ManagementObjectSearcher("SELECT * FROM Win32_PointingDevice")
            objKY = New ManagementObjectSearcher("SELECT * FROM Win32_Keyboard")
            ' No error handler is active yet at this point, so an exception while reading
            ' keyboards propagates out of the constructor.
            For Each objMgmt In objKY.Get()
                m_KYName = objMgmt("name")
                m_KYPNP = objMgmt("pnpdeviceid")
            Next
            For Each objMgmt In objPo.Get()
                m_MouseName = objMgmt("caption")
                ' On Error Resume Next takes effect only when this statement actually runs, and
                ' then stays on for the rest of New. From then on, a failing assignment is skipped
                ' and its field keeps its previous value. If no pointing device is returned, this
                ' statement never runs, and the handler first switches on inside a later loop.
                On Error Resume Next
                m_MouseManu = objMgmt("manufacturer")
                On Error Resume Next
                m_MousePNP = objMgmt("pnpdeviceid")
            Next
            ' The display refresh frequency comes from Win32_DisplayConfiguration and ends up in
            ' VideoFre.
            For Each objMgmt In objDs.Get()
                m_frequency = objMgmt("displayfrequency")
                On Error Resume Next
            Next
            For Each objMgmt In objBIOS.Get()
                m_BIOSManu = objMgmt("manufacturer")
                On Error Resume Next
                m_SPriBIOS = objMgmt("primarybios")
                On Error Resume Next
                m_SSMBIOSAvl = objMgmt("smbiospresent")
                On Error Resume Next
                m_SMBIOSMajVer = objMgmt("smbiosmajorversion")
                On Error Resume Next
                m_SMBIOSMinVer = objMgmt("smbiosminorversion")
                On Error Resume Next
                m_SMBIOSVersion = objMgmt("smbiosbiosversion")
                On Error Resume Next
            Next
            For Each objMgmt In objMO.Get()
                m_MoPriBstyp = objMgmt("primarybustype")
                On Error Resume Next
                m_MoSecBstyp = objMgmt("Secondarybustype")
                On Error Resume Next
            Next
            For Each objMgmt In objBS.Get()
                m_MoProduct = objMgmt("product")
                On Error Resume Next
                m_MoManufac = objMgmt("manufacturer")
                On Error Resume Next
                m_MoSHosBrd = objMgmt("Hostingboard")
                On Error Resume Next
                m_MoSRemov = objMgmt("removable")
                On Error Resume Next
                m_MoSRepla = objMgmt("Replaceable")
                On Error Resume Next
                m_MoVersion = objMgmt("version")
                On Error Resume Next
                m_MoSerial = objMgmt("serialnumber")
                On Error Resume Next
            Next
            ' When Win32_BaseBoard returns no instances, such as on a machine without a battery,
            ' this loop body never runs and every battery field stays Nothing.
            For Each objMgmt In objBat.Get()
                m_BatAvl = objMgmt("availability")
                On Error Resume Next
                m_BatLev = objMgmt("estimatedchargeremaining")
                On Error Resume Next
                m_BatStatus = objMgmt("batterystatus")
                On Error Resume Next
                m_BatCap = objMgmt("caption")
                On Error Resume Next
                m_BatEsRnTime = objMgmt("estimatedruntime")
                On Error Resume Next
                m_BatTyp = objMgmt("chemistry")
                On Error Resume Next
                m_BatDeVolt = objMgmt("DesignVoltage")
            Next
            ' Each processor field is overwritten per Win32_Processor instance, so on a
            ' multi-socket machine the properties describe the last processor returned.
            For Each objMgmt In objPro.Get()
                m_procName = objMgmt("name")
                On Error Resume Next
                m_proManu = objMgmt("Manufacturer")
                On Error Resume Next
                m_PNoOfCores = objMgmt("numberofcores")
                On Error Resume Next
                m_PNoOfLogPro = objMgmt("numberoflogicalprocessors")
                On Error Resume Next
                m_PRole = objMgmt("role")
                On Error Resume Next
                m_PSockDesig = objMgmt("socketdesignation")
                On Error Resume Next
                m_PArchi = objMgmt("architecture")
                On Error Resume Next
                m_PClockSpeed = objMgmt("currentclockspeed")
                On Error Resume Next
                m_PDes = objMgmt("description")
                On Error Resume Next
                m_PProcessorId = objMgmt("processorid")
                On Error Resume Next
                m_PProcessorTyp = objMgmt("processortype")
                On Error Resume Next
                m_PRev = objMgmt("revision")
                On Error Resume Next
                m_MaxClockSpeed = objMgmt("maxclockspeed")
                On Error Resume Next
                m_CPUStatus = objMgmt("cpustatus")
            Next
            For Each objMgmt In objOs.Get()
                m_RegUser = objMgmt("registereduser")
                On Error Resume Next
                m_RegOrg = objMgmt("organization")
                On Error Resume Next
                m_CSDVersion = objMgmt("csdversion")
                On Error Resume Next
                m_OsSerial = objMgmt("serialnumber")
                On Error Resume Next
                m_OsManu = objMgmt("manufacturer")
                On Error Resume Next
                m_OsBuildNum = objMgmt("buildnumber")
                On Error Resume Next
                m_OsBuildType = objMgmt("buildtype")
                On Error Resume Next
                m_OsVersion = objMgmt("version")
                On Error Resume Next
            Next
            For Each objMgmt In objVid.Get()
                ' Caption is assigned without ToString, so a null caption simply stores Nothing.
                m_VidConNm = objMgmt("caption")
                On Error Resume Next
                ' ToString on a null WMI value throws NullReferenceException. With the error
                ' handler active, the assignment is skipped and the field keeps its earlier value.
                m_VidoBPP = objMgmt("currentbitsperpixel").ToString
                On Error Resume Next
                m_VidoAdapRM = objMgmt("adapterram").ToString
                On Error Resume Next
                m_VidoDrivrVer = objMgmt("driverversion").ToString
            Next
        End Sub
        ''' <summary>
        ''' The properties below have no As clause, so each is typed Object while returning its
        ''' cached String field. None of them queries WMI again; each returns only what New stored.
        ''' </summary>
        ReadOnly Property BatteryType
            Get
                Return m_BatTyp
            End Get
        End Property
        ReadOnly Property BatteryRunTime
            Get
                Return m_BatEsRnTime
            End Get
        End Property
        ReadOnly Property BatteryDeVolt
            Get
                Return m_BatDeVolt
            End Get
        End Property
        ReadOnly Property BatteryCaption
            Get
                Return m_BatCap
            End Get
        End Property
        ReadOnly Property KEYBrdNM
            Get
                Return m_KYName
            End Get
        End Property
        ReadOnly Property KEYBrdPNP
            Get
                Return m_KYPNP
            End Get
        End Property
        ReadOnly Property MouseName
            Get
                Return m_MouseName
            End Get
        End Property
        ReadOnly Property MouseManu
            Get
                Return m_MouseManu
            End Get
        End Property
        ReadOnly Property MousePNP
            Get
                Return m_MousePNP
            End Get
        End Property
        ReadOnly Property VideoFre
            Get
                Return m_frequency
            End Get
        End Property
        ReadOnly Property VideoBPP
            Get
                Return m_VidoBPP
            End Get
        End Property
        ReadOnly Property VideoAdapRAM
            Get
                Return m_VidoAdapRM
            End Get
        End Property
        ReadOnly Property VideoVersion
            Get
                Return m_VidoDrivrVer
            End Get
        End Property
        ReadOnly Property ProManu
            Get
                Return m_proManu
            End Get
        End Property
        ''' <summary>
        ''' Core and logical-processor counts are kept as the text of the WMI numbers, so callers
        ''' must convert them before doing arithmetic.
        ''' </summary>
        ReadOnly Property proNoOfCores
            Get
                Return m_PNoOfCores
            End Get
        End Property
        ReadOnly Property proNoOfLogPro
            Get
                Return m_PNoOfLogPro
            End Get
        End Property
        ReadOnly Property proRole
            Get
                Return m_PRole
            End Get
        End Property
        ReadOnly Property proSockDes
            Get
                Return m_PSockDesig
            End Get
        End Property
        ReadOnly Property proArchi
            Get
                Return m_PArchi
            End Get
        End Property
        ReadOnly Property proClockSpeed
            Get
                Return m_PClockSpeed
            End Get
        End Property
        ReadOnly Property proDes
            Get
                Return m_PDes
            End Get
        End Property
        ReadOnly Property ProProId
            Get
                Return m_PProcessorId
            End Get
        End Property
        ReadOnly Property ProProTyp
            Get
                Return m_PProcessorTyp
            End Get
        End Property
        ReadOnly Property ProRev
            Get
                Return m_PRev
            End Get
        End Property
        ReadOnly Property ProMaxClockSpeed
            Get
                Return m_MaxClockSpeed
            End Get
        End Property
        ReadOnly Property ProStatus
            Get
                Return m_CPUStatus
            End Get
        End Property
        ''' <summary>
        ''' The SMBIOS and BIOS values come from the Win32_BIOS loop in New.
        ''' </summary>
        ReadOnly Property SMBIOSVersion
            Get
                Return m_SMBIOSVersion
            End Get
        End Property
        ReadOnly Property SMBIOSMajorVersion
            Get
                Return m_SMBIOSMajVer
            End Get
        End Property
        ReadOnly Property SMBIOSMinorVersion
            Get
                Return m_SMBIOSMinVer
            End Get
        End Property
        ReadOnly Property SPrimaryBIOS
            Get
                Return m_SPriBIOS
            End Get
        End Property
        ReadOnly Property SSMBIOSPre
            Get
                Return m_SSMBIOSAvl
            End Get
        End Property
        ReadOnly Property BIOSManu
            Get
                Return m_BIOSManu
            End Get
        End Property
        ''' <summary>
        ''' MoSerial through MoManufac come from Win32_BaseBoard, except MoPriBsTyp and MoSecBsTyp,
        ''' which come from Win32_MotherboardDevice.
        ''' </summary>
        ReadOnly Property MoSerial
            Get
                Return m_MoSerial
            End Get
        End Property
        ReadOnly Property MoVersion
            Get
                Return m_MoVersion
            End Get
        End Property
        ReadOnly Property MoPriBsTyp
            Get
                Return m_MoPriBstyp
            End Get
        End Property
        ReadOnly Property MoSecBsTyp
            Get
                Return m_MoSecBstyp
            End Get
        End Property
        ReadOnly Property MoSRepla
            Get
                Return m_MoSRepla
            End Get
        End Property
        ReadOnly Property MoSRemov
            Get
                Return m_MoSRemov
            End Get
        End Property
        ReadOnly Property MoSHostBrd
            Get
                Return m_MoSHosBrd
            End Get
        End Property
        ReadOnly Property MoProduct
            Get
                Return m_MoProduct
            End Get
        End Property
        ReadOnly Property MoManufac
            Get
                Return m_MoManufac
            End Get
        End Property
        ''' <summary>
        ''' The OS build, version, service-pack and serial values all come from the
        ''' Win32_OperatingSystem loop.
        ''' </summary>
        ReadOnly Property OsBuildType
            Get
                Return m_OsBuildType
            End Get
        End Property
        ReadOnly Property OsVersion
            Get
                Return m_OsVersion
            End Get
        End Property
        ReadOnly Property OsBuildNum
            Get
                Return m_OsBuildNum
            End Get
        End Property
        ReadOnly Property CSDVersion
            Get
                Return m_CSDVersion
            End Get
        End Property
        ReadOnly Property OsSerial
            Get
                Return m_OsSerial
            End Get
        End Property
        ReadOnly Property OsManu
            Get
                Return m_OsManu
            End Get
        End Property
        ''' <summary>
        ''' Battery status, availability and level hold the raw WMI numeric values as text and are
        ''' not translated into words here.
        ''' </summary>
        ReadOnly Property BatteryStatus
            Get
                Return m_BatStatus
            End Get
        End Property
        ReadOnly Property BatteryAvail
            Get
                Return m_BatAvl
            End Get
        End Property
        ReadOnly Property BatteryLvl
            Get
                Return m_BatLev
            End Get
        End Property
        ReadOnly Property ProcessorName
            Get
                Return m_procName
            End Get
        End Property
        ''' <summary>
        ''' Returns the caption of the last video controller enumerated, which is the same instance
        ''' that supplies VideoBPP, VideoAdapRAM and VideoVersion.
        ''' </summary>
        ReadOnly Property VideoCardName
            Get
                Return m_VidConNm
            End Get
        End Property
        ''' <summary>
        ''' RegisteredUser and RegisteredOrg are read from the registereduser and organization
        ''' properties of Win32_OperatingSystem.
        ''' </summary>
        ReadOnly Property RegisteredUser
            Get
                Return m_RegUser
            End Get
        End Property
        ReadOnly Property RegisteredOrg
            Get
                Return m_RegOrg
            End Get
        End Property
    End Class
End Class
End Namespace
