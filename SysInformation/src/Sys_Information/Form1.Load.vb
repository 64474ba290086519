' Fills the main form once when it loads, so the user sees populated pages without any further
' action. It applies the saved skin, starts three timers and shows only the general panel. It then
' fills labels, tree views and lists from one clsWMI instance, from helper modules and from
' My.Computer. Each tree is cleared before its nodes are added. Child nodes are addressed by root
' index (Nodes(0), Nodes(1)), so the order of the root Add calls after each Clear fixes those
' indices. The installed-programs list is filled by one of two enumerators, chosen by the OS
' bitness string.
Imports System.Windows.Forms
Imports System.Management
Imports System.IO
Imports Microsoft.Win32
Imports Functiod

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Populates every page in a single pass on the UI thread, so slow WMI or registry queries
    ''' delay the first display of the form.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'background Change
        If My.Settings.skin = "0" Then

            BackgroundImage = My.Resources.splashcopy
            Skin1ToolStripMenuItem.Checked = True
        ElseIf My.Settings.skin = "1" Then
            BackgroundImage = My.Resources.copya
            Skin2ToolStripMenuItem.Checked = True
        End If

        tmrCPU.Start()
        tmrRM.Start()
        tmrUpdate.Start()
        ' Only the general panel starts visible; the software, process and hardware panels stay
        ' hidden until shown elsewhere.
        pangen.Visible = True
        pansoft.Visible = False
        panpro.Visible = False
        panhrd.Visible = False
        ' Builds the heading from two parts, for example a version text followed by "(64-bit)"
        ' when the bitness call returns "64".
        h3.Text = VersionNumber() & "(" & os.getOsBitness & "-bit)"
        Processes.EnumerateProcess(lstproc)
        ' The process count is read from the list after enumeration, and the Integer is implicitly
        ' converted to text for the label.
        lblNoOfPro.Text = lstproc.Items.Count
        Startup.EnumerateStartupPro(lststartup)
        lblOs.Text = "Os : " & My.Computer.Info.OSFullName
        lblDisplay.Text = "Display : " & My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height & "@" & My.Computer.Screen.BitsPerPixel & " bit"
        ' A single clsWMI object supplies every hardware and OS property used in the With block;
        ' the internet and IP labels come from internetConnectionAvaliable instead.
        Dim wmi As New clsWMI
        With wmi
            lblRegUser.Text = "Registered User : " & .RegisteredUser
            lblRegOrg.Text = "Registered Organization : " & .RegisteredOrg
            lblGraphicName.Text = "Graphic Card : " & .VideoCardName
            lblInter.Text = "Internet : " & internetConnectionAvaliable.IsConnectionAvailable
            lblIp.Text = "IP Address : " & internetConnectionAvaliable.IpAddress()
            lblProNm.Text = "Processor : " & .ProcessorName
            treBat.Nodes.Clear()
            ' An empty BatteryAvail is treated as "no battery". The Else branch then hides the
            ' battery label, progress bar and status label, and removes TabPage11 entirely.
            If .BatteryAvail <> "" Then
                ' Assigning Value throws ArgumentOutOfRangeException if BatteryLvl falls outside
                ' the bar's Minimum..Maximum range.
                prsbat.Value = .BatteryLvl
                Dim batstat As String
                ' Status codes 1 to 11 are mapped to text. Only code 2 switches the bar to
                ' Marquee. An unmatched code sets the error text and leaves the bar's Style
                ' unchanged.
                If .BatteryStatus = 1 Then
                    batstat = "On Battery"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 2 Then
                    batstat = "Charging"
                    prsbat.Style = ProgressBarStyle.Marquee
                ElseIf .BatteryStatus = 3 Then
                    batstat = "Battery Fully Charged"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 4 Then
                    batstat = "Low"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 5 Then
                    batstat = "Critical"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 6 Then
                    batstat = "Charging"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 7 Then
                    batstat = "Charging and High"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 8 Then
                    batstat = "Charging and Low"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 9 Then
                    batstat = "Charging and Critical"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 10 Then
                    batstat = "Undefined"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 11 Then
                    batstat = "Partially Charged"
                    prsbat.Style = ProgressBarStyle.Continuous
                Else
                    batstat = "There is a error caused during retrieval of Battery information"
                End If
                lblbatstatus.Text = "Battery : " & batstat
                ' Battery details hang under root node 0, which must be added before any Nodes(0)
                ' access below.
                treBat.Nodes.Add("Battery : Available")
                treBat.Nodes(0).Nodes.Add("Battery Status : " & batstat)
                ' This first "Battery Type" line shows the raw caption; a second line with the
                ' same label, decoded from BatteryType, is added further down.
                treBat.Nodes(0).Nodes.Add("Battery Type : " & .BatteryCaption)
                ' The check compares the exact text "Charging", which only codes 2 and 6 produce.
                ' Codes 7, 8 and 9 ("Charging and …") therefore still show voltage and run time.
                If batstat <> "Charging" Then
                    ' The raw value is divided by 1000 and rounded to two places, for example
                    ' 11100 gives "11100 Or 11.1 Volts".
                    treBat.Nodes(0).Nodes.Add("Design Voltage : " & .BatteryDeVolt & " Or " & Math.Round(.BatteryDeVolt / 1000, 2) & " Volts")
                    Dim minute As Object
                    ' Splits run time into hours and minutes. For example, 135 gives 135 Mod 60 =
                    ' 15 and Floor(135 / 60) = 2, producing "135 min or 2 hr and 15 min". Values
                    ' under 60 show minutes only.
                    minute = .BatteryRunTime Mod 60
                    If .BatteryRunTime < 60 Then
                        treBat.Nodes(0).Nodes.Add("Estimated Run Time : " & .BatteryRunTime & " min")
                    Else
                        treBat.Nodes(0).Nodes.Add("Estimated Run Time : " & .BatteryRunTime & " min or " & Math.Floor(.BatteryRunTime / 60) & " hr and " & minute & " min")
                    End If
                Else
                    treBat.Nodes(0).Nodes.Add("Design Voltage : Cannot Display While Charging")
                    treBat.Nodes(0).Nodes.Add("Estimated Run Time : Cannot Display While Charging")
                End If
                treBat.Nodes(0).Nodes.Add("Estimated Charge Remaining : " & .BatteryLvl & "%")
                Dim type As String
                ' Chemistry codes 1 to 8 are mapped to names; any other code falls back to the
                ' error text.
                If .BatteryType = 1 Then
                    type = "Other"
                ElseIf .BatteryType = 2 Then
                    type = "Unknown"
                ElseIf .BatteryType = 3 Then
                    type = "Lead Acid"
                ElseIf .BatteryType = 4 Then
                    type = "Nickel Cadmium"
                ElseIf .BatteryType = 5 Then
                    type = "Nickel Metal Hydride"
                ElseIf .BatteryType = 6 Then
                    type = "Lithium-ion"
                ElseIf .BatteryType = 7 Then
                    type = "Zinc air"
                ElseIf .BatteryType = 8 Then
                    type = "Lithium Polymer"
                Else
                    type = "There is a error occured during retreival of battery information"
                End If
                treBat.Nodes(0).Nodes.Add("Battery Type : " & type)
                treBat.ExpandAll()
            Else
                lblbat.Visible = False
                TabControl1.TabPages.Remove(TabPage11)
                prsbat.Visible = False
                lblbatstatus.Visible = False
            End If
            ' The operating-system tree has one root; every detail is a child of node 0.
            treeOper.Nodes.Clear()
            treeOper.Nodes.Add("Os : " & My.Computer.Info.OSFullName)
            treeOper.Nodes(0).Nodes.Add("Registered User : " & .RegisteredUser)
            treeOper.Nodes(0).Nodes.Add("Registered Organisation : " & .RegisteredOrg)
            treeOper.Nodes(0).Nodes.Add("Manufacturer : " & .OsManu)
            treeOper.Nodes(0).Nodes.Add("Serial Number : " & .OsSerial)
            treeOper.Nodes(0).Nodes.Add("Installed Date : " & os.InstallationDate)
            treeOper.Nodes(0).Nodes.Add("Last Boot Up Date : " & os.LastBootUpTime)
            treeOper.Nodes(0).Nodes.Add("System Uptime : " & os.Uptime)
            treeOper.Nodes(0).Nodes.Add("System Name : " & Environment.MachineName)
            treeOper.Nodes(0).Nodes.Add("Os Architechture : " & os.getOsBitness & "-bit")
            treeOper.Nodes(0).Nodes.Add("Build Type : " & .OsBuildType)
            treeOper.Nodes(0).Nodes.Add("Build Number : " & .OsBuildNum)
            treeOper.Nodes(0).Nodes.Add("Version : " & .OsVersion)
            ' An empty CSDVersion gets a placeholder line instead of a blank value.
            If .CSDVersion <> "" Then
                treeOper.Nodes(0).Nodes.Add("Service Pack : " & .CSDVersion)
            Else
                treeOper.Nodes(0).Nodes.Add("Service Pack : No Information Found")
            End If

            treeOper.ExpandAll()
            treMoNdPro.Nodes.Clear()
            treMoNdPro.Nodes.Add("Motherboard : " & .MoProduct)
            treMoNdPro.Nodes(0).Nodes.Add("Manufacturer : " & .MoManufac)
            treMoNdPro.Nodes(0).Nodes.Add("Primary Bus Type : " & .MoPriBsTyp)
            treMoNdPro.Nodes(0).Nodes.Add("Secondary Bus Type : " & .MoSecBsTyp)
            treMoNdPro.Nodes(0).Nodes.Add("Hosting Board : " & .MoSHostBrd)
            treMoNdPro.Nodes(0).Nodes.Add("Removable : " & .MoSRemov)
            treMoNdPro.Nodes(0).Nodes.Add("Replaceable : " & .MoSRepla)
            treMoNdPro.Nodes(0).Nodes.Add("Version : " & .MoVersion)
            treMoNdPro.Nodes(0).Nodes.Add("Serial : " & .MoSerial)
            ' BIOS becomes root node 1 only because exactly one root (the motherboard) was added
            ' before it since the Clear.
            treMoNdPro.Nodes.Add("BIOS")
            treMoNdPro.Nodes(1).Nodes.Add("Manufacturer : " & .BIOSManu)
            treMoNdPro.Nodes(1).Nodes.Add("Primary BIOS : " & .SPrimaryBIOS)
            treMoNdPro.Nodes(1).Nodes.Add("SMBIOS Present : " & .SSMBIOSPre)
            treMoNdPro.Nodes(1).Nodes.Add("SMBIOS Major Version : " & .SMBIOSMajorVersion)
            treMoNdPro.Nodes(1).Nodes.Add("SMBIOS Minor Version : " & .SMBIOSMinorVersion)
            treMoNdPro.Nodes(1).Nodes.Add("SMBIOS Version : " & .SMBIOSVersion)
            treMoNdPro.Nodes(1).Nodes.Add("Release Date : " & Bios.ReleaseDate)
            treMoNdPro.ExpandAll()
            trePro.Nodes.Clear()
            trePro.Nodes.Add("CPU : " & .ProcessorName)
            trePro.Nodes(0).Nodes.Add("Manufacturer : " & .ProManu)
            trePro.Nodes(0).Nodes.Add("No Of Cores : " & .proNoOfCores)
            trePro.Nodes(0).Nodes.Add("No Of Logical Processor : " & .proNoOfLogPro)
            trePro.Nodes(0).Nodes.Add("Role : " & .proRole)
            trePro.Nodes(0).Nodes.Add("Socket Designation : " & .proSockDes)
            Dim Archi As Object
            ' Architecture codes are compared as strings, and only 0, 1, 2, 3, 6 and 9 are
            ' recognised. For example, "9" shows x64, while "5" falls through to "Sorry No Value
            ' Found".
            If .proArchi = "0" Then
                Archi = "x86"
            ElseIf .proArchi = "1" Then
                Archi = "MIPS"
            ElseIf .proArchi = "2" Then
                Archi = "Alpha"
            ElseIf .proArchi = "3" Then
                Archi = "Power Pc"
            ElseIf .proArchi = "6" Then
                Archi = "Itanium-based systems"
            ElseIf .proArchi = "9" Then
                Archi = "x64"
            Else
                Archi = "Sorry No Value Found"
            End If
            trePro.Nodes(0).Nodes.Add("Architecture : " & Archi)
            trePro.Nodes(0).Nodes.Add("Clock Speed : " & .proClockSpeed & " MHz")
            trePro.Nodes(0).Nodes.Add("Stepping : " & .proDes)
            trePro.Nodes(0).Nodes.Add("Processor ID : " & .ProProId)
            Dim proType As Object
            ' Processor type codes 1 to 6 are decoded; anything else shows the fallback text.
            If .ProProTyp = "1" Then
                proType = "Other"
            ElseIf .ProProTyp = "2" Then
                proType = "Unknown"
            ElseIf .ProProTyp = "3" Then
                proType = "Central Processor"
            ElseIf .ProProTyp = "4" Then
                proType = "Math Processor"
            ElseIf .ProProTyp = "5" Then
                proType = "DSP Processor"
            ElseIf .ProProTyp = "6" Then
                proType = "Video Processor"
            Else
                proType = "Sorry No Value Found"
            End If
            trePro.Nodes(0).Nodes.Add("Processor Type : " & proType)
            trePro.Nodes(0).Nodes.Add("Revision : " & .ProRev)
            trePro.Nodes(0).Nodes.Add("Max Clock Speed : " & .ProMaxClockSpeed)
            Dim ProStat As Object
            ' Status codes 0 to 7 are decoded, with 5 and 6 both shown as "Reserved"; other values
            ' show "No Value Found".
            If .ProStatus = "0" Then
                ProStat = "Unknown"
            ElseIf .ProStatus = "1" Then
                ProStat = "CPU Enabled"
            ElseIf .ProStatus = "2" Then
                ProStat = "CPU Disabled by User via BIOS Setup"
            ElseIf .ProStatus = "3" Then
                ProStat = "CPU Disabled by BIOS (POST Error)"
            ElseIf .ProStatus = "4" Then
                ProStat = "CPU is Idle"
            ElseIf .ProStatus = "5" Then
                ProStat = "Reserved"
            ElseIf .ProStatus = "6" Then
                ProStat = "Reserved"
            ElseIf .ProStatus = "7" Then
                ProStat = "Other"
            Else
                ProStat = "No Value Found"
            End If
            trePro.Nodes(0).Nodes.Add("Status : " & ProStat)
            trePro.ExpandAll()
            trevid.Nodes.Clear()
            trevid.Nodes.Add("Graphic Card : " & .VideoCardName)
            ' Width and height come from the primary screen bounds, not from the WMI video data
            ' used for bits per pixel and frequency.
            trevid.Nodes(0).Nodes.Add("Width : " & My.Computer.Screen.Bounds.Width)
            trevid.Nodes(0).Nodes.Add("Height : " & My.Computer.Screen.Bounds.Height)
            trevid.Nodes(0).Nodes.Add("Bits Per Pixel : " & .VideoBPP)
            trevid.Nodes(0).Nodes.Add("Frequency : " & .VideoFre & " hz")
            trevid.Nodes(0).Nodes.Add("Video  Driver Version : " & .VideoVersion)
            ' Divides by 1024 three times to turn bytes into gigabytes, rounded to two places. For
            ' example, 2147483648 gives 2 GB and 1073741824 gives 1 GB.
            trevid.Nodes(0).Nodes.Add("Adapter RAM : " & Math.Round(((.VideoAdapRAM / 1024) / 1024) / 1024, 2) & " GB")
            trevid.Nodes(0).Nodes.Add("Video Driver Date : " & GraphicsDriver.DriverDate)
            trevid.ExpandAll()
            treKeyAndMou.Nodes.Clear()
            treKeyAndMou.Nodes.Add("Mouse : " & .MouseName)
            treKeyAndMou.Nodes(0).Nodes.Add("Manufacturer : " & .MouseManu)
            treKeyAndMou.Nodes(0).Nodes.Add("PNP Device ID : " & .MousePNP)
            ' Keyboard is root node 1, added after the mouse root and its two children.
            treKeyAndMou.Nodes.Add("Keyboard : " & .KEYBrdNM)
            treKeyAndMou.Nodes(1).Nodes.Add("PNP Device ID : " & .KEYBrdPNP)
            treKeyAndMou.ExpandAll()
        End With

        ' Cleared so that repeated loads do not append duplicate drive entries.
        lstOpticalDrves.Items.Clear()

        CDRomDrive.EnumDrives(lstOpticalDrves)
        lstPartitions.Items.Clear()
        ' GetLogicalDrives returns root paths such as "C:\", which are added as list items in the
        ' order returned.
        lstPartitions.Items.AddRange(Directory.GetLogicalDrives)
        tresnd.Nodes.Clear()
        ' The sound tree is cleared first, then GetSoundDevices fills it.
        sound.GetSoundDevices(tresnd)

        ' The bitness result is compared as text. Only "64" selects the 64-bit enumerator; "32"
        ' and any other value use the default one.
        Dim os_arc As Object = os.getOsBitness
        If os_arc = "32" Then
            ProgramsLvw.Items.Clear()

            Softwares.GetInstalledPrograms(ProgramsLvw)

        ElseIf os_arc = "64" Then
            ProgramsLvw.Items.Clear()

            Softwares.GetInstalledProgramson64bit(ProgramsLvw)

        Else
            ProgramsLvw.Items.Clear()

            Softwares.GetInstalledPrograms(ProgramsLvw)

        End If
        ' The software count is read from the list view after whichever enumerator ran has filled
        ' it.
        lblNoOfSoft.Text = ProgramsLvw.Items.Count
    End Sub

End Class
End Namespace
