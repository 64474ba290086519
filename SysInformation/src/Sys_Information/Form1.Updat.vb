' Refreshes the whole form in one call to Updat, filling its labels, tree views and lists with
' operating system, battery, board, BIOS, processor, video, input, drive, sound and
' installed-software details. Most hardware values come from one clsWMI instance read inside a
' With block. Helpers such as Processes, Startup, CDRomDrive, sound and Softwares are handed a
' control and fill it themselves. Numeric codes for battery status and chemistry and for processor
' architecture, type and status are turned into text by If/ElseIf chains before being added as
' tree nodes. Each tree view is cleared before it is rebuilt, so calling Updat again replaces
' those nodes rather than appending to them.
Imports System.Management
Imports System.IO
Imports Functiod

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs top to bottom on the calling thread. The status label is shown at the start and hidden
    ''' only at the very end, so it stays visible for the whole refresh.
    ''' </summary>
    Function Updat()
        lblstatus.Visible = True
        h3.Text = VersionNumber() & "(" & os.getOsBitness() & "-bit)"
        Processes.EnumerateProcess(lstproc)
        ' The process count is read after EnumerateProcess has filled lstproc, so the label
        ' reflects whatever that call left in the list.
        lblNoOfPro.Text = lstproc.Items.Count
        Startup.EnumerateStartupPro(lststartup)
        lblOs.Text = "Os : " & My.Computer.Info.OSFullName
        lblDisplay.Text = "Display : " & My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height & "@" & My.Computer.Screen.BitsPerPixel & " bit"
        ' A single clsWMI object serves every property read in the With block below, so all of
        ' those values come from this one instance.
        Dim objclass As New clsWMI
        With objclass
            lblRegUser.Text = "Registered User : " & .RegisteredUser
            lblRegOrg.Text = "Registered Organization : " & .RegisteredOrg
            lblGraphicName.Text = "Graphic Card : " & .VideoCardName
            lblInter.Text = "Internet : " & internetConnectionAvaliable.IsConnectionAvailable
            lblIp.Text = "IP Address : " & internetConnectionAvaliable.IpAddress
            lblProNm.Text = "Processor : " & .ProcessorName
            Dim Battery As String
            treBat.Nodes.Clear() 'Need to clear the node Until the update Option
            ' A non-empty BatteryAvail is taken to mean a battery is present. Otherwise the Else
            ' branch hides the battery controls and removes the battery tab.
            If .BatteryAvail <> "" Then 'Check whether the Battery is avialable or not
                ' BatteryLvl must lie within the progress bar's Minimum and Maximum, because
                ' setting Value outside that range throws.
                prsbat.Value = .BatteryLvl ' Display remaining Charge in Battery
                If .BatteryStatus = 1 Then ' If status is 1 Then the battery is on 
                    Battery = "On Battery"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 2 Then ' If status is 2 then the battery is on charge or battery plugged in
                    Battery = "Charging"
                    ' Only status 2 switches the bar to Marquee, an animated bar with no fixed
                    ' fill. Every other recognised status uses Continuous, so the fill shows the
                    ' charge level.
                    prsbat.Style = ProgressBarStyle.Marquee
                ElseIf .BatteryStatus = 3 Then ' If status is 3 then the battery is fully charged
                    Battery = "Battery Fully Charged"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 4 Then ' if the status is 4 then the battery is low or battery is almost empty
                    Battery = "Low"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 5 Then ' If status is 5 then the battery almost empty or Down
                    Battery = "Critical"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 6 Then ' If status is 6 then the battery is charged but battey is plugged in
                    Battery = "Charging"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 7 Then ' If status is 7 then the Battery is charged and batter is plugged in but life is high
                    Battery = "Charging and High"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 8 Then ' If  status is 8 then the battery is charged but the life of battery is low
                    Battery = "Charging and Low"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 9 Then ' if status is 9 then the battery is charged but the life of battery is critical
                    Battery = "Charging and Critical"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 10 Then
                    Battery = "Undefined"
                    prsbat.Style = ProgressBarStyle.Continuous
                ElseIf .BatteryStatus = 11 Then
                    Battery = "Partially Charged"
                    prsbat.Style = ProgressBarStyle.Continuous
                Else
                    ' For an unrecognised status the bar's Style is left as it was, and this
                    ' message becomes the status text in both the label and the tree.
                    Battery = "There is a error caused during retrieval of Battery information"
                End If
                lblbatstatus.Text = "Battery : " & Battery
                ' The battery root must be added first. Every following child is added through
                ' Nodes.Item(0), which refers to this node because the tree was just cleared.
                treBat.Nodes.Add("Battery : Available")
                treBat.Nodes.Item(0).Nodes.Add("Battery Status : " & Battery)
                treBat.Nodes.Item(0).Nodes.Add("Battery Type : " & .BatteryCaption)
                ' Status 2 and status 6 both produce the text "Charging", so both skip the voltage
                ' and run-time details and take the Else branch.
                If Not Battery = "Charging" Then 'In this condition addd
                    ' The design voltage is shown raw and also divided by 1000 and rounded to two
                    ' places, e.g. 11100 gives "11100 Or 11.1 Volts".
                    treBat.Nodes.Item(0).Nodes.Add("Design Voltage : " & .BatteryDeVolt & " Or " & Math.Round(.BatteryDeVolt / 1000, 2) & " Volts")
                    Dim Remain As Object
                    ' The minutes left over after whole hours are computed for every run time, but
                    ' they are only shown in the 60-and-over branch.
                    Remain = .BatteryRunTime Mod 60
                    If .BatteryRunTime < 60 Then
                        treBat.Nodes.Item(0).Nodes.Add("Estimated Run Time : " & .BatteryRunTime & " min")

                    Else
                        ' Integer division gives the whole hours and Mod the remainder, e.g. 135
                        ' becomes "135 min or 2 hr and 15 min".
                        treBat.Nodes.Item(0).Nodes.Add("Estimated Run Time : " & .BatteryRunTime & " min or " & (.BatteryRunTime \ 60) & " hr and " & Remain & " min")
                    End If
                Else
                    treBat.Nodes.Item(0).Nodes.Add("Design Voltage : Cannot Display While Charging")
                    treBat.Nodes.Item(0).Nodes.Add("Estimated Run Time : Cannot Display While Charging")
                End If
                treBat.Nodes.Item(0).Nodes.Add("Estimated Charge Remaining : " & .BatteryLvl & "%")
                Dim BatType As String
                ' Codes 1 to 8 map to a chemistry name. Any other value produces the error text
                ' instead.
                If .BatteryType = 1 Then
                    BatType = "Other"
                ElseIf .BatteryType = 2 Then
                    BatType = "Unknown"
                ElseIf .BatteryType = 3 Then
                    BatType = "Lead Acid"
                ElseIf .BatteryType = 4 Then
                    BatType = "Nickel Cadmium"
                ElseIf .BatteryType = 5 Then
                    BatType = "Nickel Metal Hydride"
                ElseIf .BatteryType = 6 Then
                    BatType = "Lithium-ion"
                ElseIf .BatteryType = 7 Then
                    BatType = "Zinc air"
                ElseIf .BatteryType = 8 Then
                    BatType = "Lithium Polymer"
                Else
                    BatType = "There is a error occured during retreival of battery information"
                End If
                treBat.Nodes.Item(0).Nodes.Add("Battery Type : " & BatType)
                treBat.ExpandAll()
            Else
                lblbat.Visible = False
                ' The battery tab page is taken out of the tab control, so on a machine with no
                ' battery that tab is no longer shown.
                TabControl1.TabPages.Remove(TabPage11)
                prsbat.Visible = False
                lblbatstatus.Visible = False
            End If
            ' The OS tree holds a single root. All details hang under Nodes.Item(0), so this Add
            ' must come right after Clear.
            treeOper.Nodes.Clear()
            treeOper.Nodes.Add("Os : " & My.Computer.Info.OSFullName)
            treeOper.Nodes.Item(0).Nodes.Add("Registered User : " & .RegisteredUser)
            treeOper.Nodes.Item(0).Nodes.Add("Registered Organisation : " & .RegisteredOrg)
            treeOper.Nodes.Item(0).Nodes.Add("Manufacturer : " & .OsManu)
            treeOper.Nodes.Item(0).Nodes.Add("Serial Number : " & .OsSerial)
            treeOper.Nodes.Item(0).Nodes.Add("Installed Date : " & os.InstallationDate)
            treeOper.Nodes.Item(0).Nodes.Add("Last Boot Up Date : " & os.LastBootUpTime)
            treeOper.Nodes.Item(0).Nodes.Add("System Uptime : " & os.Uptime)
            treeOper.Nodes.Item(0).Nodes.Add("System Name : " & Environment.MachineName)
            treeOper.Nodes.Item(0).Nodes.Add("Os Architechture : " & os.getOsBitness() & "-bit")
            treeOper.Nodes.Item(0).Nodes.Add("Build Type : " & .OsBuildType)
            treeOper.Nodes.Item(0).Nodes.Add("Build Number : " & .OsBuildNum)
            treeOper.Nodes.Item(0).Nodes.Add("Version : " & .OsVersion)
            ' An empty CSDVersion is shown as "No Information Found" rather than a blank value.
            If .CSDVersion <> "" Then
                treeOper.Nodes.Item(0).Nodes.Add("Service Pack : " & .CSDVersion)
            Else
                treeOper.Nodes.Item(0).Nodes.Add("Service Pack : No Information Found")
            End If
            treeOper.ExpandAll()
            treMoNdPro.Nodes.Clear()
            treMoNdPro.Nodes.Add("Motherboard : " & .MoProduct)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Manufacturer : " & .MoManufac)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Primary Bus Type : " & .MoPriBsTyp)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Secondary Bus Type : " & .MoSecBsTyp)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Hosting Board : " & .MoSHostBrd)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Removable : " & .MoSRemov)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Replaceable : " & .MoSRepla)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Version : " & .MoVersion)
            treMoNdPro.Nodes.Item(0).Nodes.Add("Serial : " & .MoSerial)
            ' BIOS is the second root, so its children are added through Nodes.Item(1). This
            ' relies on the motherboard root having been added first at index 0.
            treMoNdPro.Nodes.Add("BIOS")
            treMoNdPro.Nodes.Item(1).Nodes.Add("Manufacturer : " & .BIOSManu)
            treMoNdPro.Nodes.Item(1).Nodes.Add("Primary BIOS : " & .SPrimaryBIOS)
            treMoNdPro.Nodes.Item(1).Nodes.Add("SMBIOS Present : " & .SSMBIOSPre)
            treMoNdPro.Nodes.Item(1).Nodes.Add("SMBIOS Major Version : " & .SMBIOSMajorVersion)
            treMoNdPro.Nodes.Item(1).Nodes.Add("SMBIOS Minor Version : " & .SMBIOSMinorVersion)
            treMoNdPro.Nodes.Item(1).Nodes.Add("SMBIOS Version : " & .SMBIOSVersion)
            treMoNdPro.Nodes.Item(1).Nodes.Add("Release Date : " & Bios.ReleaseDate)
            treMoNdPro.ExpandAll()
            ' These three are declared As Object and are only ever assigned the display strings
            ' chosen by the If chains below.
            Dim Proarc, ProStat, ProType As Object
            trePro.Nodes.Clear()
            trePro.Nodes.Add("CPU : " & .ProcessorName)
            trePro.Nodes.Item(0).Nodes.Add("Manufacturer : " & .ProManu)
            trePro.Nodes.Item(0).Nodes.Add("No Of Cores : " & .proNoOfCores)
            trePro.Nodes.Item(0).Nodes.Add("No Of Logical Processor : " & .proNoOfLogPro)
            trePro.Nodes.Item(0).Nodes.Add("Role : " & .proRole)
            trePro.Nodes.Item(0).Nodes.Add("Socket Designation : " & .proSockDes)

            ' The architecture code is compared as text, e.g. "9" gives "x64". Codes not listed
            ' here, such as "4" or "5", fall through to the not-found text.
            If .proArchi = "0" Then
                Proarc = "x86"
            ElseIf .proArchi = "1" Then
                Proarc = "MIPS"
            ElseIf .proArchi = "2" Then
                Proarc = "Alpha"
            ElseIf .proArchi = "3" Then
                Proarc = "Power Pc"
            ElseIf .proArchi = "6" Then
                Proarc = "Itanium-based systems"
            ElseIf .proArchi = "9" Then
                Proarc = "x64"
            Else
                Proarc = "Sorry No Value Found"
            End If
            trePro.Nodes.Item(0).Nodes.Add("Architecture : " & Proarc)
            trePro.Nodes.Item(0).Nodes.Add("Clock Speed : " & .proClockSpeed & " MHz")
            trePro.Nodes.Item(0).Nodes.Add("Stepping : " & .proDes)
            trePro.Nodes.Item(0).Nodes.Add("Processor ID : " & .ProProId)
            ' Processor type codes "1" to "6" are recognised. Any other value, including "0",
            ' shows the not-found text.
            If .ProProTyp = "1" Then
                ProType = "Other"
            ElseIf .ProProTyp = "2" Then
                ProType = "Unknown"
            ElseIf .ProProTyp = "3" Then
                ProType = "Central Processor"
            ElseIf .ProProTyp = "4" Then
                ProType = "Math Processor"
            ElseIf .ProProTyp = "5" Then
                ProType = "DSP Processor"
            ElseIf .ProProTyp = "6" Then
                ProType = "Video Processor"
            Else
                ProType = "Sorry No Value Found"
            End If
            trePro.Nodes.Item(0).Nodes.Add("Processor Type : " & ProType)
            trePro.Nodes.Item(0).Nodes.Add("Revision : " & .ProRev)
            trePro.Nodes.Item(0).Nodes.Add("Max Clock Speed : " & .ProMaxClockSpeed)
            ' Status codes "5" and "6" both map to "Reserved". Anything outside "0" to "7" gives
            ' "No Value Found".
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
            trePro.Nodes.Item(0).Nodes.Add("Status : " & ProStat)
            trePro.ExpandAll()
            trevid.Nodes.Clear()
            trevid.Nodes.Add("Graphic Card : " & .VideoCardName)
            ' Width and height come from the screen bounds rather than from the clsWMI object, so
            ' they always match the label built near the top of Updat.
            trevid.Nodes.Item(0).Nodes.Add("Width : " & My.Computer.Screen.Bounds.Width)
            trevid.Nodes.Item(0).Nodes.Add("Height : " & My.Computer.Screen.Bounds.Height)
            trevid.Nodes.Item(0).Nodes.Add("Bits Per Pixel : " & .VideoBPP)
            trevid.Nodes.Item(0).Nodes.Add("Frequency : " & .VideoFre & " hz")
            trevid.Nodes.Item(0).Nodes.Add("Video  Driver Version : " & .VideoVersion)
            ' The adapter RAM is divided by 1024 three times, converting bytes to gigabytes, and
            ' rounded to two places, e.g. 536870912 gives "0.5 GB".
            trevid.Nodes.Item(0).Nodes.Add("Adapter RAM : " & Math.Round(.VideoAdapRAM / 1024 / 1024 / 1024, 2) & " GB")
            trevid.Nodes.Item(0).Nodes.Add("Video Driver Date : " & GraphicsDriver.DriverDate())
            trevid.ExpandAll()
            treKeyAndMou.Nodes.Clear()
            treKeyAndMou.Nodes.Add("Mouse : " & .MouseName)
            treKeyAndMou.Nodes.Item(0).Nodes.Add("Manufacturer : " & .MouseManu)
            treKeyAndMou.Nodes.Item(0).Nodes.Add("PNP Device ID : " & .MousePNP)
            ' Keyboard is the second root, so its child is added through Nodes.Item(1). The mouse
            ' root and its two children must therefore be added before it.
            treKeyAndMou.Nodes.Add("Keyboard : " & .KEYBrdNM)
            treKeyAndMou.Nodes.Item(1).Nodes.Add("PNP Device ID : " & .KEYBrdPNP)
            treKeyAndMou.ExpandAll()
        End With
        ' These lists are cleared here, before the helper call, so a repeat refresh does not pile
        ' new entries onto old ones.
        lstOpticalDrves.Items.Clear()
        CDRomDrive.EnumDrives(lstOpticalDrves)
        lstPartitions.Items.Clear()
        ' GetLogicalDrives returns drive root strings, which are added to the partition list as
        ' they are.
        lstPartitions.Items.AddRange(Directory.GetLogicalDrives)
        tresnd.Nodes.Clear()
        sound.GetSoundDevices(tresnd)
        Dim os_arc As Object
        ' The bitness is compared as a string. "64" selects the 64-bit reader, while "32" and any
        ' unexpected value both fall back to GetInstalledPrograms.
        os_arc = os.getOsBitness()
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
        ' The software count is read after the chosen helper has filled ProgramsLvw. Like the
        ' process count, it is assigned to the label's Text through implicit conversion.
        lblNoOfSoft.Text = ProgramsLvw.Items.Count
        lblstatus.Visible = False
    End Function
End Class
End Namespace
