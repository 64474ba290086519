Imports System.Reflection
Imports Sys_Information

''' <summary>
''' Tests that drive the main window as a user would. WriteMachine seeds one instance of each
''' queried class, and StartWindow runs Load and Shown, which read the repository for each new
''' window.
''' </summary>
Public Class WindowTests

    <Fact>
    Sub TheGeneralPanelDescribesTheMachine()
        WriteMachine()
        Using window = StartWindow()
            ' VersionNumber's text ends with a space, so "(64-bit)" follows directly after it. The
            ' expected text assumes a 64-bit host.
            Assert.Equal("v6.0 Build 315 (64-bit)", window.h3.Text)
            Assert.Equal("Os : " & My.Computer.Info.OSFullName, window.lblOs.Text)
            Assert.Equal("Registered User : Anna", window.lblRegUser.Text)
            Assert.Equal("Registered Organization : Northwind", window.lblRegOrg.Text)
            Assert.Equal("Graphic Card : Iris Xe", window.lblGraphicName.Text)
            Assert.Equal("Processor : Acme Quad", window.lblProNm.Text)
            Assert.Equal("Internet : " & Functiod.internetConnectionAvaliable.IsConnectionAvailable(), window.lblInter.Text)
            Assert.StartsWith("Display : " & Screen.PrimaryScreen.Bounds.Width & "x", window.lblDisplay.Text)
            ' On start, the general panel is the one visible panel.
            Assert.True(window.pangen.Visible)
            Assert.False(window.pansoft.Visible Or window.panpro.Visible Or window.panhrd.Visible)
        End Using
    End Sub

    <Fact>
    Sub ABatteryOnBatteryShowsItsRunTimeVoltageAndChemistry()
        WriteMachine()
        Using window = StartWindow()
            ' EstimatedChargeRemaining=87 sets the bar, and BatteryStatus 1 reads as On Battery.
            Assert.Equal(87, window.prsbat.Value)
            Assert.Equal("Battery : On Battery", window.lblbatstatus.Text)
            ' DesignVoltage 11100 is also shown divided by 1000 as 11.1 Volts. EstimatedRunTime
            ' 135 minutes splits into 2 hr and 15 min, and Chemistry 6 is named Lithium-ion.
            Assert.Equal({"Battery : Available", "Battery Status : On Battery", "Battery Type : Internal Battery", "Design Voltage : 11100 Or 11.1 Volts",
                          "Estimated Run Time : 135 min or 2 hr and 15 min", "Estimated Charge Remaining : 87%", "Battery Type : Lithium-ion"}, Texts(window.treBat.Nodes))
        End Using
    End Sub

    <Fact>
    Sub AChargingBatteryHidesVoltageAndRunTime()
        WriteMachine()
        ' BatteryStatus 2 reads as Charging. This instance has no Caption or DesignVoltage, and
        ' Chemistry 9 has no name in the window's mapping.
        WriteClass("Win32_Battery", Lines("Availability=2", "EstimatedChargeRemaining=40", "BatteryStatus=2", "EstimatedRunTime=30", "Chemistry=9"))
        Using window = StartWindow()
            ' While charging, the bar runs as a marquee instead of showing the percentage.
            Assert.Equal(ProgressBarStyle.Marquee, window.prsbat.Style)
            Assert.Equal({"Battery : Available", "Battery Status : Charging", "Battery Type : ", "Design Voltage : Cannot Display While Charging", "Estimated Run Time : Cannot Display While Charging",
                          "Estimated Charge Remaining : 40%", "Battery Type : There is a error occured during retreival of battery information"}, Texts(window.treBat.Nodes))
        End Using
    End Sub

    <Fact>
    Sub WithoutABatteryItsTabAndBarAreGone()
        WriteMachine()
        ' An empty class file gives no instances, which the window treats as having no battery.
        WriteClass("Win32_Battery")
        Using window = StartWindow()
            ' The battery tab is removed from the tab control, not merely hidden.
            Assert.DoesNotContain(window.TabPage11, window.TabControl1.TabPages.Cast(Of TabPage))
            Assert.False(window.lblbat.Visible Or window.prsbat.Visible Or window.lblbatstatus.Visible)
        End Using
    End Sub

    <Fact>
    Sub TheOperatingSystemTreeHasItsDatesAndNoServicePack()
        WriteMachine()
        Using window = StartWindow()
            Dim nodes = Texts(window.treeOper.Nodes)
            Assert.Equal("Os : " & My.Computer.Info.OSFullName, nodes(0))
            ' Both dates are seeded with offset +000, so they are compared after Local.
            Assert.Contains("Installed Date : " & Local(New Date(2022, 3, 1, 8, 0, 0)), nodes)
            Assert.Contains("Last Boot Up Date : " & Local(New Date(2026, 12, 14, 7, 0, 0)), nodes)
            Assert.Contains("Os Architechture : 64-bit", nodes)
            Assert.Contains("Build Number : 19045", nodes)
            ' CSDVersion is seeded with no value, and the service pack node, which is the tree's
            ' last, reports that nothing was found.
            Assert.Equal("Service Pack : No Information Found", nodes.Last())
        End Using
    End Sub

    <Fact>
    Sub TheBoardTreeHoldsTheMotherboardThenTheBios()
        WriteMachine()
        Using window = StartWindow()
            ' There are two roots, the board first. The board's third child is the secondary bus,
            ' and the BIOS's sixth and seventh children are its SMBIOS version and release date.
            Assert.Equal({"Motherboard : 8A4F", "BIOS"}, window.treMoNdPro.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            Assert.Equal("Secondary Bus Type : ISA", window.treMoNdPro.Nodes(0).Nodes(2).Text)
            Assert.Equal("SMBIOS Version : F.31", window.treMoNdPro.Nodes(1).Nodes(5).Text)
            Assert.Equal("Release Date : " & Local(New Date(2023, 4, 5)), window.treMoNdPro.Nodes(1).Nodes(6).Text)
        End Using
    End Sub

    <Fact>
    Sub TheProcessorTreeNamesItsCodes()
        WriteMachine()
        Using window = StartWindow()
            Dim nodes = Texts(window.trePro.Nodes)
            ' Architecture 9 maps to x64, ProcessorType 3 to Central Processor and CpuStatus 1 to
            ' CPU Enabled.
            Assert.Contains("Architecture : x64", nodes)
            Assert.Contains("Processor Type : Central Processor", nodes)
            Assert.Contains("Status : CPU Enabled", nodes)
            Assert.Contains("Clock Speed : 2400 MHz", nodes)
        End Using
        ' The class is rewritten before a second window opens, so this window must query anew.
        ' Codes 5 and 7 have no name and fall to the default text, while CpuStatus 6 is Reserved.
        WriteClass("Win32_Processor", Lines("Name=Odd", "Architecture=5", "ProcessorType=7", "CpuStatus=6"))
        Using window = StartWindow()
            Dim nodes = Texts(window.trePro.Nodes)
            Assert.Contains("Architecture : Sorry No Value Found", nodes)
            Assert.Contains("Processor Type : Sorry No Value Found", nodes)
            Assert.Contains("Status : Reserved", nodes)
        End Using
    End Sub

    <Fact>
    Sub VideoKeyboardAndMouseTrees()
        WriteMachine()
        Using window = StartWindow()
            Dim video = Texts(window.trevid.Nodes)
            Assert.Equal("Graphic Card : Iris Xe", video(0))
            ' AdapterRAM 2147483648 / 1024 / 1024 / 1024 = 2 GB. The frequency comes from
            ' Win32_DisplayConfiguration.
            Assert.Contains("Adapter RAM : 2 GB", video)
            Assert.Contains("Frequency : 60 hz", video)
            Assert.Contains("Video Driver Date : " & Local(New Date(2024, 8, 20)), video)
            ' Mouse and keyboard are sibling roots, each followed by its children in the order
            ' Texts walks them.
            Assert.Equal({"Mouse : HID mouse", "Manufacturer : Microsoft", "PNP Device ID : HID\VID_046D", "Keyboard : Enhanced (101- or 102-key)", "PNP Device ID : ACPI\HPQ8001"}, Texts(window.treKeyAndMou.Nodes))
        End Using
    End Sub

    <Fact>
    Sub OpticalDrivesSoundAndStartupPrograms()
        WriteMachine()
        Using window = StartWindow()
            ' Each of these lists and trees is filled from its single seeded instance.
            Assert.Equal("DVD RW", window.lstOpticalDrves.Items(0).Text)
            Assert.Equal({"Sound Device : HD Audio", "Manufacturer : Realtek"}, Texts(window.tresnd.Nodes))
            Assert.Equal("updater.exe", window.lststartup.Items(0).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Sub ChoosingAReadyPartitionShowsItsSpace()
        WriteMachine()
        Using window = StartWindow()
            ' The first logical drive is taken as ready. Setting SelectedItem raises the selection
            ' handler that fills the labels and bars.
            Dim root = IO.Directory.GetLogicalDrives()(0)
            window.lstPartitions.SelectedItem = root
            Dim drive As New IO.DriveInfo(root)
            Assert.Equal("Drive Format: " & drive.DriveFormat, window.lblformat.Text)
            Assert.Equal("Total Space: " & Math.Round(drive.TotalSize / 1024 / 1024 / 1024, 2) & " GB", window.lblTotal.Text)
            ' The used and free bars are rounded separately, so their sum may be one off from 100.
            Assert.InRange(window.prsUsdSpace.Value + window.prsFreeSpace.Value, 99, 101)
        End Using
    End Sub

    <Fact>
    Sub InstalledProgramsAndTheirCount()
        ' The programs are seeded before the window opens, because the list is filled when the
        ' window starts.
        LibraryTests.SeedPrograms()
        WriteMachine()
        Using window = StartWindow()
            ' Three programs come from both views: the key without a DisplayName is left out and
            ' the hotfix is kept.
            Assert.Equal("3", window.lblNoOfSoft.Text)
            Assert.Equal({"Editor", "Editor Hotfix", "Viewer"}, window.ProgramsLvw.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Sub ProcessesAreListedRefreshedAndEnded()
        WriteMachine()
        Using window = StartWindow()
            ' The count label matches the number of rows.
            Assert.Equal(window.lstproc.Items.Count.ToString(), window.lblNoOfPro.Text)
            window.bttnPro.PerformClick()
            ' These children start after the list was filled, so Button11 has to list the
            ' processes again, or Row's Single would find no row.
            Dim first = Process.Start("sleep", "60"), second = Process.Start("sleep", "60")
            window.Button11.PerformClick()
            Dim Row = Function(p As Process) window.lstproc.Items.Cast(Of ListViewItem).Single(Function(r) r.SubItems(2).Text = p.Id.ToString())
            Row(first).Selected = True
            ' The menu item ends the selected process.
            window.EndProcessToolStripMenuItem.PerformClick()
            Assert.True(first.HasExited)
            Row(second).Selected = True
            ' The row count is taken before the double-click, so the label can be checked for a
            ' drop of exactly one.
            Dim count = window.lstproc.Items.Count
            ' Raised through OnDoubleClick, as a user's double-click would be.
            Raise(window.lstproc, "OnDoubleClick")
            Assert.True(second.HasExited)
            Assert.Equal((count - 1).ToString(), window.lblNoOfPro.Text)
        End Using
    End Sub

    <Fact>
    Sub ShownListsMemoryModulesAndDisksWithTheirTemperature()
        WriteMachine()
        Using window = StartWindow()
            ' Capacity 8589934592 bytes is 8 GB. FormFactor 12 maps to SODIMM, MemoryType 21 to
            ' DDR2, InterleavePosition 1 to FirstPosition and TypeDetail 128 to Synchronous.
            Assert.Equal({"Physical Memory", "Capacity : 8 GB", "BankLabel : BANK 0", "DataWidth : 64", "Form Factor : SODIMM", "Memory Type : DDR2", "Interleave Data Depth : 0",
                          "Interleave Position : FirstPosition", "Part Number : M471", "Serial Number : 1A2B", "Speed : 3200", "Total Width : 64", "Type Detail : Synchronous"}, Texts(window.treeRAM.Nodes))
            Dim disk = Texts(window.trehrddsk.Nodes)
            Assert.Equal("Samsung SSD", disk(0))
            ' Size 500107862016 / 1024^3 is about 465.76, which rounds to 466.
            Assert.Contains("Size : 466 GB", disk)
            ' The SMART entry's InstanceName differs from the disk's PNPDeviceID in letter case
            ' and a trailing _0, yet the test expects the temperature attached to this disk as its
            ' last node.
            Assert.Equal("Temperature : 38 ºC", disk.Last())
        End Using
    End Sub

    <Fact>
    Sub EachTemperatureGoesToItsDiskByInstanceNameFromTheTemperatureEntry()
        WriteMachine()
        ' The disks are listed A then B, while the SMART entries below come B, A, C. Pairing by
        ' position would give A the entry meant for B, so the asserts require matching by instance
        ' name.
        WriteClass("Win32_DiskDrive", Lines("Caption=Disk A", "PNPDeviceID=IDE\DISKA\5&1&0&0.0.0"), Lines("Caption=Disk B", "PNPDeviceID=IDE\DISKB\5&1&0&1.0.0"))
        ' B's first attribute holds 194 in its raw value; A has no temperature entry; C is no listed disk.
        WriteClass("MSStorageDriver_ATAPISmartData", Lines("InstanceName=IDE\DiskB\5&1&0&1.0.0_0", "VendorSpecific={16,0,9,0,0,100,100,194,0,0,0,0,0,0,194,34,0,36,45,41,0,0,0,0,0,0}"),
                   Lines("InstanceName=IDE\DiskA\5&1&0&0.0.0_0", "VendorSpecific={16,0,9,0,0,100,100,5,0,0,0,0,0,0}"),
                   Lines("InstanceName=IDE\DiskC\5&1&0&2.0.0_0", "VendorSpecific={16,0,194,34,0,36,45,40,0,0,0,0,0,0}"))
        ' The window must still open although the entry for C matches no listed disk.
        Using window = StartWindow()
            Assert.DoesNotContain(Texts(window.trehrddsk.Nodes(0).Nodes), Function(text) text.StartsWith("Temperature"))
            Assert.Equal("Temperature : 41 ºC", window.trehrddsk.Nodes(1).LastNode.Text)
        End Using
    End Sub

    <Fact>
    Sub MissingDiskClassesAreReportedAndTheTemperatureIsSkipped()
        WriteMachine()
        IO.File.Delete(IO.Path.Combine(Environment.GetEnvironmentVariable("WMI_REPOSITORY"), "root", "CIMV2", "Win32_DiskDrive.txt"))
        IO.File.Delete(IO.Path.Combine(Environment.GetEnvironmentVariable("WMI_REPOSITORY"), "root", "WMI", "MSStorageDriver_ATAPISmartData.txt"))
        Dim window As Form1 = Nothing
        ' Both queries fail during startup, so the window is created inside MessagesShown, which
        ' answers the two modal boxes. Without that, Show would wait on them.
        Dim shown = MessagesShown(Sub() window = StartWindow())
        Assert.Equal({"An error occurred while querying for WMI data: Invalid class", "An error occurred while querying for WMI data: Invalid class"}, shown)
        ' The failed disk query leaves the disk tree empty, so there is nothing to attach a
        ' temperature to.
        Assert.Equal(0, window.trehrddsk.Nodes.Count)
        ' Memory is still read despite the two failures.
        Assert.Equal("Physical Memory", window.treeRAM.Nodes(0).Text)
        ' Disposed by hand, because the window was created outside a Using.
        window.Dispose()
    End Sub

    <Fact>
    Sub TheCpuAndRamTimersShowUsage()
        WriteMachine()
        Using window = StartWindow()
            Dim until = Date.Now.AddSeconds(5)
            ' Waits up to five seconds for each timer's first tick. AndAlso binds tighter than
            ' OrElse, so the loop runs while either label still holds its start text and time
            ' remains.
            While window.lblmempr.Text = "0 %" AndAlso Date.Now < until OrElse window.lblCPU.Text = "CPU Usage : " AndAlso Date.Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            End While
            Assert.Matches("^CPU Usage : \d+ %$", window.lblCPU.Text)
            ' tmrCPU_Tick builds the title from the bitness and the same percentage it puts in
            ' lblCPU.
            Assert.Equal("Sys Information (64-bit) " & window.lblCPU.Text, window.Text)
            Assert.Matches("^Ram : [\d.]+ GB free in [\d.]+ GB \(\d+% Used\)$", window.lblRM.Text)
            ' tmrRM_Tick sets both the bar and lblmempr from the same rounded percentage.
            Assert.Equal(window.prsRM.Value & " %", window.lblmempr.Text)
        End Using
    End Sub

    <Fact>
    Sub TheCountdownRefreshesAtZeroAndPauses()
        WriteMachine()
        Using window = StartWindow()
            ' counter is a private field reached through reflection. Setting it to 1 puts the
            ' countdown one tick from zero.
            Dim counter = GetType(Form1).GetField("counter", BindingFlags.Instance Or BindingFlags.NonPublic)
            counter.SetValue(window, 1)
            WriteClass("Win32_StartupCommand", Lines("Caption=Later", "Command=later.exe", "User=Public"))
            ' With counter at 1, the tick shows 1 Sec and leaves the startup list alone.
            Raise(window.tmrUpdate, "OnTick")
            Assert.Equal("Update in : 1 Sec", window.lblUpdateIn.Text)
            Assert.Equal("Updater", window.lststartup.Items(0).Text)
            ' The next tick shows 0 Sec, reads the machine again so the rewritten startup class
            ' appears, and resets counter to 60.
            Raise(window.tmrUpdate, "OnTick")
            Assert.Equal("Update in : 0 Sec", window.lblUpdateIn.Text)
            Assert.Equal("Later", window.lststartup.Items(0).Text)
            Assert.Equal(60, counter.GetValue(window))
            ' The toggle button pauses the timer, and a second click starts it again.
            window.bttnStopUpdateTimer.PerformClick()
            Assert.True(window.bttnStopUpdateTimer.Checked)
            Assert.False(window.tmrUpdate.Enabled)
            window.bttnStopUpdateTimer.PerformClick()
            Assert.True(window.tmrUpdate.Enabled)
        End Using
    End Sub

    <Fact>
    Sub RefreshFromTheToolbarAndTheMenuReadsTheMachineAgain()
        WriteMachine()
        Using window = StartWindow()
            ' Paused so the countdown cannot refresh on its own. toolrefbut_Click later sets
            ' Checked back to False.
            window.bttnStopUpdateTimer.PerformClick()
            WriteClass("Win32_SoundDevice", Lines("Caption=USB Audio", "Manufacturer=Generic"))
            ' toolrefbut_Click reads the machine again through Updat and Form1_Shown, then shows
            ' the confirmation box that MessagesShown answers.
            Assert.Equal({"Datas Refreshed"}, MessagesShown(Sub() Raise(window.toolrefbut, "OnClick")))
            Assert.Equal("Sound Device : USB Audio", window.tresnd.Nodes(0).Text)
            Assert.False(window.bttnStopUpdateTimer.Checked)
            ' This module has only Caption and Capacity: 4294967296 bytes is 4 GB, and the missing
            ' FormFactor reads as Sorry Not Found.
            WriteClass("Win32_PhysicalMemory", Lines("Caption=Module B", "Capacity=4294967296"))
            Assert.Equal({"Datas Refreshed"}, MessagesShown(Sub() window.RefreshToolStripMenuItem.PerformClick()))
            ' Single shows that the old module's node was cleared before the tree was filled
            ' again.
            Assert.Equal("Module B", window.treeRAM.Nodes.Cast(Of TreeNode).Single().Text)
            Assert.Equal("Capacity : 4 GB", window.treeRAM.Nodes(0).Nodes(0).Text)
            Assert.Contains("Form Factor : Sorry Not Found", Texts(window.treeRAM.Nodes))
        End Using
    End Sub

    <Fact>
    Sub EachPanelButtonShowsItsPanelAlone()
        WriteMachine()
        Using window = StartWindow()
            Dim panels = {window.pangen, window.pansoft, window.panpro, window.panhrd}
            Dim buttons = {window.bttnGen, window.bttnSoft, window.bttnPro, window.bttnHrd}
            ' General is clicked last, so every panel is shown while another one was visible. Each
            ' click must leave only its own panel visible and its button white.
            For Each shown In {1, 2, 3, 0}
                buttons(shown).PerformClick()
                Assert.Equal(Enumerable.Range(0, 4).Select(Function(i) i = shown), panels.Select(Function(p) p.Visible))
                Assert.Equal(Drawing.Color.White, buttons(shown).BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Sub AboutShowsTheTitleAndVersion()
        WriteMachine()
        Using window = StartWindow()
            Dim title As String = Nothing
            ' The About window is modal. The handler reads the title and closes the window with OK
            ' so that Raise can return.
            Answering(Sub() Raise(window.toolinfobut, "OnClick"), Sub(about)
                                                                       title = CType(about, About).lblTitle.Text
                                                                       CType(about, About).bttnOK.PerformClick()
                                                                   End Sub)
            Assert.Equal("Sys Information 6.0.315.0", title)
        End Using
    End Sub

    <Fact>
    Sub TheReportIsCopiedAndSaved()
        WriteMachine()
        Dim saved = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".rept")
        Dim text As String = Nothing
        Using window = StartWindow()
            ' The report opens from the menu, and its handler copies the text, then saves through
            ' a nested Answering. That inner call snapshots the open forms with the report among
            ' them, so only the save dialog reaches the inner handler.
            Answering(Sub() window.CreateReportToolStripMenuItem.PerformClick(),
                      Sub(shown)
                          Dim report = CType(shown, Report)
                          text = report.RichTextBox1.Text
                          report.CopytoClipboardToolStripMenuItem.PerformClick()
                          Answering(Sub() report.SaveReportToolStripMenuItem.PerformClick(),
                                    Sub(dialog)
                                        Dim boxes = dialog.Controls.OfType(Of ComboBox)()
                                        ' The file name goes into the dialog's editable combo box,
                                        ' and the accept button confirms the save.
                                        boxes.First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = saved
                                        dialog.AcceptButton.PerformClick()
                                    End Sub)
                          ' Closing the report lets the outer action return.
                          report.Close()
                      End Sub)
        End Using
        Assert.Contains("Registered User : Anna", text)
        ' The disk size appears in the report with the same rounding as in the tree.
        Assert.Contains("Harddisk Size : 466 GB", text)
        Assert.Contains("Capacity : 8 GB", text)
        Assert.Equal(text, Clipboard.GetText())
        ' Mono writes plain text as ASCII: the copyright sign is saved as "?".
        Assert.Equal(System.Text.RegularExpressions.Regex.Replace(text.Replace(vbCr, ""), "[^\x00-\x7F]", "?"), IO.File.ReadAllText(saved).Replace(vbCr, ""))
    End Sub

    <Fact>
    Sub TheSkinChoiceIsKeptAcrossARestart()
        WriteMachine()
        Using window = StartWindow()
            window.Skin2ToolStripMenuItem.PerformClick()
            Assert.False(window.Skin1ToolStripMenuItem.Checked)
        End Using
        ' Save then Reload stands in for a restart: the next window reads the skin from the
        ' reloaded settings.
        Global.My.MySettings.Default.Save()
        Global.My.MySettings.Default.Reload()
        Using window = StartWindow()
            Assert.True(window.Skin2ToolStripMenuItem.Checked)
            ' Skin 2 shows a background image.
            Assert.NotNull(window.BackgroundImage)
            window.Skin1ToolStripMenuItem.PerformClick()
        End Using
        Global.My.MySettings.Default.Save()
        Global.My.MySettings.Default.Reload()
        ' Choosing Skin1 stores "0".
        Assert.Equal("0", Global.My.MySettings.Default.skin)
    End Sub

    <Fact>
    Sub TheClassicListsShowTheirHeadersInsteadOfTheButtons()
        WriteMachine()
        Using window = StartWindow()
            window.bttnSoft.PerformClick()
            ' The software panel shows its button headers by default.
            Assert.True(window.butsoft1.Visible)
            window.SwitchToClassicListToolStripMenuItem.PerformClick()
            ' Classic list mode switches to clickable column headers and moves the list up to y =
            ' 20 with height 330, in place of the buttons.
            Assert.Equal(ColumnHeaderStyle.Clickable, window.ProgramsLvw.HeaderStyle)
            Assert.Equal(New Drawing.Rectangle(0, 20, window.ProgramsLvw.Width, 330), window.ProgramsLvw.Bounds)
            Assert.False(window.butsoft1.Visible Or window.butsoft2.Visible Or window.butsoft3.Visible)
            Assert.True(window.SwitchToClassicListToolStripMenuItem.Checked)
            ' The startup tab is selected so its buttons show before the classic menu switch.
            window.TabControl3.SelectedTab = window.TabPage7
            Assert.True(window.butstartup1.Visible)
            window.SwitchToClassicMenuToolStripMenuItem.PerformClick()
            Assert.Equal(ColumnHeaderStyle.Clickable, window.lststartup.HeaderStyle)
            ' The startup list moves to y = 2 with height 325.
            Assert.Equal(New Drawing.Rectangle(0, 2, window.lststartup.Width, 325), window.lststartup.Bounds)
            Assert.False(window.butstartup1.Visible Or window.butstartup2.Visible Or window.butstartup3.Visible)
        End Using
    End Sub

    <Fact>
    Sub CheckForUpdatesAsksWhenTheServerIsNewerAndTellsWhenItIsNot()
        WriteMachine()
        Dim server As Process = Nothing, working = Environment.CurrentDirectory
        Dim update = StartUpdateServer(server)
        Try
            Using window = StartWindow()
                ' Written after the window opens, so each check must fetch the version again.
                IO.File.WriteAllText(update, "6.1")
                ' Answered No, so no download page is opened. The label returns to its text, and
                ' the fetched copy is not left in Temp.
                Assert.Equal({"Update Available Do you want to go to download page now ?"}, MessagesShown(Sub() Raise(window.lblchfrUp, "OnClick"), DialogResult.No))
                Assert.Equal("Check for Update", window.lblchfrUp.Text)
                Assert.False(IO.File.Exists("C://Windows//Temp//update6_0.txt"))
                ' A trailing line break after 6.0 must not make it count as newer.
                IO.File.WriteAllText(update, "6.0" & vbCrLf)
                Assert.Equal({"You are using the latest version of the software"}, MessagesShown(Sub() Raise(window.lblchfrUp, "OnClick")))
                Assert.False(IO.File.Exists("C://Windows//Temp//update6_0.txt"))
                ' A two-digit major version is newer; a copy left by an earlier check is replaced.
                IO.File.WriteAllText(update, "10.0")
                ' Placed in Temp as if left by an earlier check.
                IO.File.WriteAllText("C://Windows//Temp//update6_0.txt", "6.0")
                Assert.Equal({"Update Available Do you want to go to download page now ?"}, MessagesShown(Sub() Raise(window.lblchfrUp, "OnClick"), DialogResult.No))
                ' With the server gone the error is shown and the label reset.
                server.Kill()
                ' Waits until the process has ended, so the next check finds nothing listening on
                ' the port.
                server.WaitForExit()
                Dim shown = MessagesShown(Sub() Raise(window.lblchfrUp, "OnClick"))
                ' The message is this prefix followed by the failure text, which varies by
                ' platform.
                Assert.StartsWith("Error Checking for Updates: ", shown.Single())
                Assert.Equal("Check for Update", window.lblchfrUp.Text)
            End Using
        Finally
            ' Kills the server if a failed assert left it running, and puts back the working
            ' folder the other tests use.
            If Not server.HasExited Then server.Kill()
            Environment.CurrentDirectory = working
        End Try
    End Sub

    <Fact>
    Sub UninstallRunsTheInstallerForAProgramOfEitherRegistryView()
        ' Editor sits in the native key and Viewer in the 32-bit one, so both registry views are
        ' covered.
        LibraryTests.SeedPrograms()
        WriteMachine()
        Dim log = UseInstallerStandIn()
        Using window = StartWindow()
            window.bttnSoft.PerformClick()
            For Each program In {"Editor", "Viewer"}
                window.ProgramsLvw.Items.Cast(Of ListViewItem).Single(Function(row) row.Text = program).Selected = True
                window.UninstallToolStripMenuItem.PerformClick()
            Next
            Assert.Equal("3", window.lblNoOfSoft.Text)
        End Using
        ' The log lines come in the order the programs were uninstalled.
        Assert.Equal("/X{E1}" & vbLf & "/X{V3}" & vbLf, IO.File.ReadAllText(log))
    End Sub

End Class
