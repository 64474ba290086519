Imports Functiod
Imports EnumInstalledPrograms
Imports Microsoft.Win32

''' <summary>
''' Tests of the program-list and process-list readers, run against freshly seeded Uninstall keys
''' and real child processes.
''' </summary>
Public Class LibraryTests

    ''' <summary>
    ''' Both Uninstall keys anew: Editor and its update in the native one beside a key with no
    ''' DisplayName, Viewer in the 32-bit one, each uninstalled by MsiExec.exe.
    ''' </summary>
    Friend Shared Sub SeedPrograms()
        ' DeleteSubKeyTree with False does not throw when the key is absent, so every run starts
        ' from the same registry content.
        For Each keyName In {InstalledProgram.UninstallKey, InstalledProgram.UninstallKey32On64}
            Registry.LocalMachine.DeleteSubKeyTree(keyName, False)
        Next
        ' Values come as name/value pairs, hence Step 2. An odd-length array would make values(i +
        ' 1) run past the end.
        Dim Seed = Sub(keyName As String, values As String())
                       Dim entry = Registry.LocalMachine.CreateSubKey(keyName)
                       For i = 0 To values.Length - 1 Step 2
                           entry.SetValue(values(i), values(i + 1))
                       Next
                   End Sub
        Seed(InstalledProgram.UninstallKey & "\{E1}", {"DisplayName", "Editor", "DisplayVersion", "2.1", "Publisher", "Acme", "UninstallString", "MsiExec.exe /X{E1}"})
        ' The hotfix names Editor's key as its parent; InstalledProgramsLeaveUpdatesOutUnlessAsked
        ' expects it flagged IsUpdate.
        Seed(InstalledProgram.UninstallKey & "\{E1}.KB1", {"DisplayName", "Editor Hotfix", "ParentKeyName", "{E1}"})
        ' This key has no DisplayName, and no test below expects a row for it.
        Seed(InstalledProgram.UninstallKey & "\Component", {"SystemComponent", "1"})
        Seed(InstalledProgram.UninstallKey32On64 & "\{V3}", {"DisplayName", "Viewer", "DisplayVersion", "3.0", "Publisher", "Initech", "UninstallString", "MsiExec.exe /X{V3}"})
    End Sub

    Private Shared Function Names(ByVal list As ListView) As String()
        ' The names are sorted so the asserts do not depend on the order in which subkeys are
        ' enumerated.
        Return list.Items.Cast(Of ListViewItem).Select(Function(row) row.Text).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Sub ProgramsOfTheNativeViewHaveNameVersionAndPublisher()
        SeedPrograms()
        Dim list As New ListView
        ' Gives the list a handle before it is filled, as a list on a shown window has.
        list.CreateControl()
        Softwares.GetInstalledPrograms(list)
        ' Only the native key is read here: Viewer from the 32-bit key is absent, while the hotfix
        ' is listed.
        Assert.Equal({"Editor", "Editor Hotfix"}, Names(list))
        Dim editor = list.Items.Cast(Of ListViewItem).Single(Function(row) row.Text = "Editor")
        ' The columns are name, version and publisher.
        Assert.Equal({"Editor", "2.1", "Acme"}, editor.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Sub The64BitListAddsTheWow6432NodePrograms()
        SeedPrograms()
        Dim list As New ListView
        list.CreateControl()
        ' Both keys are read, so Viewer appears beside the native entries.
        Softwares.GetInstalledProgramson64bit(list)
        Assert.Equal({"Editor", "Editor Hotfix", "Viewer"}, Names(list))
    End Sub

    <Fact>
    Sub UninstallRunsTheSelectedUninstallStringAndListsAgain()
        SeedPrograms()
        Dim log = UseInstallerStandIn()
        Dim list As New ListView
        list.CreateControl()
        Softwares.GetInstalledPrograms(list)
        list.Items.Cast(Of ListViewItem).Single(Function(row) row.Text = "Editor").Selected = True
        Softwares.UninstallSoftwares(list)
        Assert.Equal("/X{E1}" & vbLf, IO.File.ReadAllText(log))
        ' Nothing was really removed, so the list filled again after the uninstall has the same
        ' names.
        Assert.Equal({"Editor", "Editor Hotfix"}, Names(list))
    End Sub

    <Fact>
    Sub InstalledProgramsLeaveUpdatesOutUnlessAsked()
        SeedPrograms()
        ' False leaves the hotfix out while both keys are read, which gives Editor and Viewer.
        Dim programs = InstalledProgram.GetInstalledPrograms("", False)
        Assert.Equal({"Editor", "Viewer"}, programs.Select(Function(p) p.DisplayName).OrderBy(Function(n) n))
        Dim withUpdates = InstalledProgram.GetInstalledPrograms("", True)
        Assert.True(withUpdates.Single(Function(p) p.DisplayName = "Editor Hotfix").IsUpdate)
        Assert.Equal("3.0", withUpdates.Single(Function(p) p.DisplayName = "Viewer").Version)
    End Sub

    <Fact>
    Sub ProcessesAreListedAndEndedByTheirId()
        ' sleep 60 gives a process that lives long enough to be found and ended.
        Dim child = Process.Start("sleep", "60")
        Dim list As New ListView
        list.CreateControl()
        Processes.EnumerateProcess(list)
        ' Column 2 holds the process Id, which is the key used to find the row.
        Dim row = list.Items.Cast(Of ListViewItem).Single(Function(r) r.SubItems(2).Text = child.Id.ToString())
        Assert.Equal("sleep", row.Text)
        ' Column 1 is digits, possibly grouped with commas.
        Assert.Matches("^[\d,]+$", row.SubItems(1).Text)
        row.Selected = True
        Processes.EndProcess(list)
        Assert.True(child.HasExited)
    End Sub

    <Fact>
    Sub DoubleClickEndsTheProcessAndRemovesOnlyItsRow()
        Dim child = Process.Start("sleep", "60")
        Dim list As New ListView
        list.CreateControl()
        Processes.EnumerateProcess(list)
        ' The count is taken first, so the assert below shows exactly one row removed rather than
        ' a different list.
        Dim count = list.Items.Count
        list.Items.Cast(Of ListViewItem).Single(Function(r) r.SubItems(2).Text = child.Id.ToString()).Selected = True
        Processes.DoubleClickEndProcess(list)
        Assert.True(child.HasExited)
        Assert.Equal(count - 1, list.Items.Count)
        Assert.DoesNotContain(list.Items.Cast(Of ListViewItem), Function(r) r.SubItems(2).Text = child.Id.ToString())
    End Sub

    <Fact>
    Sub BitnessConnectionAndAddressDescribeThisMachine()
        ' The expected values come from the machine itself, so the test holds on 32- and 64-bit
        ' hosts, with or without a network.
        Assert.Equal(If(Environment.Is64BitOperatingSystem, "64", "32"), os.getOsBitness())
        Assert.Equal(If(Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable(), "Connected", "Not Connected"), internetConnectionAvaliable.IsConnectionAvailable())
        Dim address As Net.IPAddress = Nothing
        ' IpAddress must return text that parses as an IPv4 address.
        Assert.True(Net.IPAddress.TryParse(internetConnectionAvaliable.IpAddress(), address))
        Assert.Equal(Net.Sockets.AddressFamily.InterNetwork, address.AddressFamily)
    End Sub

End Class
