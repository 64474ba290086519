Imports Functiod

''' <summary>
''' Tests for the Functiod readers. Each test seeds a fresh on-disk WMI repository (or the registry)
''' and compares the result with values worked out from the seeded text.
''' </summary>
Public Class FunctiodTests

    <Fact>
    Sub StartupProgramsFillARowEachAfterClearingTheList()
        NewRepository()
        WriteClass("Win32_StartupCommand", Lines("Caption=Updater", "Command=updater.exe /q", "User=Public"),
                   Lines("Caption=Mixer", "Command=mixer.exe", "User=Admin"))
        Dim list As New ListView
        list.Items.Add("stale")
        ' The list starts with a stale row, so a count of 2 afterwards shows the list is cleared
        ' before the two instances are added.
        Startup.EnumerateStartupPro(list)
        Assert.Equal(2, list.Items.Count)
        Assert.Equal({"Mixer", "mixer.exe", "Admin"}, list.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Sub SoundDevicesGetANodeEachWithTheirManufacturer()
        NewRepository()
        WriteClass("Win32_SoundDevice", Lines("Caption=HD Audio", "Manufacturer=Acme"), Lines("Caption=USB Audio", "Manufacturer=Generic"))
        Dim tree As New TreeView
        sound.GetSoundDevices(tree)
        ' Each device is a root node, and its manufacturer is the first child.
        Assert.Equal({"Sound Device : HD Audio", "Sound Device : USB Audio"}, tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal("Manufacturer : Generic", tree.Nodes(1).Nodes(0).Text)
    End Sub

    <Fact>
    Sub OpticalDrivesListCaptionAndLetter()
        NewRepository()
        WriteClass("Win32_CDROMDrive", Lines("Caption=DVD RW", "Id=E:"))
        Dim list As New ListView
        CDRomDrive.EnumDrives(list)
        Assert.Equal("DVD RW", list.Items(0).Text)
        Assert.Equal("E:", list.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Sub AMissingClassShowsTheWmiErrorAndLeavesTheListEmpty()
        NewRepository()
        Dim list As New ListView
        list.Items.Add("stale")
        Dim shown = MessagesShown(Sub() CDRomDrive.EnumDrives(list))
        Assert.Equal({"An error occurred while querying for WMI data: Invalid class"}, shown)
        Assert.Equal(0, list.Items.Count)
    End Sub

    <Fact>
    Sub BiosReleaseDateIsTheLastEntrysConvertedFromItsOffset()
        NewRepository()
        ' These are two one-line instances, and the expected date is the second one's. 12:00 at
        ' +060 minutes has the offset subtracted, giving 11:00 UTC, which is then shown as local
        ' time.
        WriteClass("Win32_BIOS", "ReleaseDate=20090101000000.000000+000", "ReleaseDate=20240131120000.000000+060")
        Assert.Equal(Local(New Date(2024, 1, 31, 11, 0, 0)), Bios.ReleaseDate())
        ' With no instances the collection is empty, and the result is the default Date.
        WriteClass("Win32_BIOS")
        Assert.Equal(New Date, Bios.ReleaseDate())
    End Sub

    <Fact>
    Sub DriverDateTakesANegativeOffset()
        NewRepository()
        ' The offset -300 is subtracted, so 23:30 moves forward 300 minutes to 04:30 the next day.
        ' The six fraction digits 500000 times 10 give 5,000,000 ticks, which is 500 ms.
        WriteClass("Win32_VideoController", "DriverDate=20230615233000.500000-300")
        Assert.Equal(Local(New Date(2023, 6, 16, 4, 30, 0, 500)), GraphicsDriver.DriverDate())
    End Sub

    <Fact>
    Sub OperatingSystemDatesComeFromWin32OperatingSystem()
        NewRepository()
        WriteClass("Win32_OperatingSystem", Lines("InstallDate=20220301080000.000000+000", "LastBootUpTime=20261214070000.000000+120"))
        Assert.Equal(Local(New Date(2022, 3, 1, 8, 0, 0)), Functiod.os.InstallationDate())
        ' +120 minutes turns 07:00 into 05:00 UTC before the local conversion.
        Assert.Equal(Local(New Date(2026, 12, 14, 5, 0, 0)), Functiod.os.LastBootUpTime())
    End Sub

    <Fact>
    Sub UptimeCountsFromTheLastBootAndSplitsMinutesIntoHoursPastAnHour()
        NewRepository()
        ' Thirty days and 90 minutes back is 43200 + 90 = 43290 minutes, and 43290 / 60 is 721
        ' hours and 30 minutes. The boot time is written as UTC with offset +000.
        WriteClass("Win32_OperatingSystem", "LastBootUpTime=" & Date.UtcNow.AddDays(-30).AddMinutes(-90).ToString("yyyyMMddHHmmss") & ".000000+000")
        Assert.Equal("43290 min or 721 hour and 30 min", Functiod.os.Uptime())
        WriteClass("Win32_OperatingSystem", "LastBootUpTime=" & Date.UtcNow.AddMinutes(-45).ToString("yyyyMMddHHmmss") & ".000000+000")
        ' Under an hour, only the minutes are given.
        Assert.Equal("45 min", Functiod.os.Uptime())
    End Sub

    <Fact>
    Sub ProcessorNameIsReadFromTheRegistry()
        ' CreateSubKey opens the key or creates it if absent, then stores the name Processor.Name
        ' is expected to return.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").SetValue("ProcessorNameString", "Acme Quad 3.2GHz")
        Assert.Equal("Acme Quad 3.2GHz", Processor.Name())
    End Sub

End Class
