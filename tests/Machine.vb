Imports System.IO
Imports System.Reflection

''' <summary>
''' Writes the WMI repository that the stand-in reads, starts the main window on it, and answers
''' the modal windows the code opens.
''' </summary>
Module Machine

    ''' <summary>A fresh, empty repository with both namespaces; WMI_REPOSITORY points at it.</summary>
    Function NewRepository() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "root", "CIMV2"))
        Directory.CreateDirectory(Path.Combine(folder, "root", "WMI"))
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", folder)
        Return folder
    End Function

    ''' <summary>Writes a class of root\CIMV2 (root\WMI for MSStorageDriver_ classes).</summary>
    Sub WriteClass(ByVal className As String, ByVal ParamArray instances() As String)
        Dim space As String = If(className.StartsWith("MSStorageDriver_"), "WMI", "CIMV2")
        File.WriteAllText(Path.Combine(Environment.GetEnvironmentVariable("WMI_REPOSITORY"), "root", space, className & ".txt"), String.Join(vbLf & vbLf, instances))
    End Sub

    ''' <summary>One instance: its Property=Value lines.</summary>
    Function Lines(ByVal ParamArray properties() As String) As String
        Return String.Join(vbLf, properties)
    End Function

    ''' <summary>A repository with one instance of every class the window queries.</summary>
    Sub WriteMachine()
        NewRepository()
        WriteClass("Win32_OperatingSystem", Lines("RegisteredUser=Anna", "Organization=Northwind", "CSDVersion=", "SerialNumber=00330-1", "Manufacturer=Microsoft Corporation", "BuildNumber=19045", "BuildType=Multiprocessor Free", "Version=10.0.19045", "InstallDate=20220301080000.000000+000", "LastBootUpTime=20261214070000.000000+000"))
        WriteClass("Win32_VideoController", Lines("Caption=Iris Xe", "CurrentBitsPerPixel=32", "AdapterRAM=2147483648", "DriverVersion=31.0", "DriverDate=20240820000000.000000+000"))
        WriteClass("Win32_Processor", Lines("Name=Acme Quad", "Manufacturer=Acme", "NumberOfCores=4", "NumberOfLogicalProcessors=8", "Role=CPU", "SocketDesignation=U3E1", "Architecture=9", "CurrentClockSpeed=2400", "Description=Family 6", "ProcessorId=BFEB", "ProcessorType=3", "Revision=35841", "MaxClockSpeed=2419", "CpuStatus=1"))
        WriteClass("Win32_Battery", Lines("Availability=2", "EstimatedChargeRemaining=87", "BatteryStatus=1", "Caption=Internal Battery", "EstimatedRunTime=135", "Chemistry=6", "DesignVoltage=11100"))
        WriteClass("Win32_BaseBoard", Lines("Product=8A4F", "Manufacturer=HP", "HostingBoard=True", "Removable=False", "Replaceable=False", "Version=41.3B", "SerialNumber=PHKWV0"))
        WriteClass("Win32_MotherboardDevice", Lines("PrimaryBusType=PCI", "SecondaryBusType=ISA"))
        WriteClass("Win32_BIOS", Lines("Manufacturer=AMI", "PrimaryBIOS=True", "SMBIOSPresent=True", "SMBIOSMajorVersion=3", "SMBIOSMinorVersion=2", "SMBIOSBIOSVersion=F.31", "ReleaseDate=20230405000000.000000+000"))
        WriteClass("Win32_DisplayConfiguration", Lines("DisplayFrequency=60"))
        WriteClass("Win32_PointingDevice", Lines("Caption=HID mouse", "Manufacturer=Microsoft", "PNPDeviceID=HID\VID_046D"))
        WriteClass("Win32_Keyboard", Lines("Name=Enhanced (101- or 102-key)", "PNPDeviceID=ACPI\HPQ8001"))
        WriteClass("Win32_StartupCommand", Lines("Caption=Updater", "Command=updater.exe", "User=Public"))
        WriteClass("Win32_CDROMDrive", Lines("Caption=DVD RW", "Id=D:"))
        WriteClass("Win32_SoundDevice", Lines("Caption=HD Audio", "Manufacturer=Realtek"))
        WriteClass("Win32_PhysicalMemory", Lines("Caption=Physical Memory", "Capacity=8589934592", "BankLabel=BANK 0", "DataWidth=64", "FormFactor=12", "MemoryType=21", "InterleaveDataDepth=0", "InterleavePosition=1", "PartNumber=M471", "SerialNumber=1A2B", "Speed=3200", "TotalWidth=64", "TypeDetail=128"))
        WriteClass("Win32_DiskDrive", Lines("Caption=Samsung SSD", "MediaType=Fixed hard disk media", "Size=500107862016", "DeviceID=PHYSICALDRIVE0", "PNPDeviceID=SCSI\DISK&VEN_SAMSUNG\4&2A&0&000000", "FirmwareRevision=3B4Q", "InterfaceType=SCSI", "TotalCylinders=60801", "TotalHeads=255", "TotalSectors=976768065", "TotalTracks=15504255", "TracksPerCylinder=255"))
        WriteClass("MSStorageDriver_ATAPISmartData", Lines("InstanceName=SCSI\Disk&Ven_Samsung\4&2a&0&000000_0", "VendorSpecific={16,0,1,15,0,100,100,0,0,0,0,0,0,0,194,34,0,36,45,38,0,0}"))
    End Sub

    ''' <summary>
    ''' Puts stubs/bin, where the installer stand-in MsiExec.exe is built, first on PATH; returns the
    ''' fresh file where it records its arguments.
    ''' </summary>
    Function UseInstallerStandIn() As String
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "bin"))
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(stubs) Then Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("MSIEXEC_LOG", log)
        Return log
    End Function

    ''' <summary>
    ''' Starts the update server stand-in on a folder whose uploads/update6_0.txt is returned, and
    ''' points http_proxy at it; the working folder becomes one holding C:/Windows/Temp.
    ''' </summary>
    Function StartUpdateServer(ByRef server As Process) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "www", "uploads"))
        Directory.CreateDirectory(Path.Combine(folder, "C:", "Windows", "Temp"))
        Environment.CurrentDirectory = folder
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" www {1}", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe"), port)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        Return Path.Combine(folder, "www", "uploads", "update6_0.txt")
    End Function

    ''' <summary>Opens the main window as the program does: Load, then Shown.</summary>
    Function StartWindow() As Sys_Information.Form1
        Dim window As New Sys_Information.Form1
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>Raises an event the way a user's action does, through the control's On method.</summary>
    Sub Raise(ByVal target As Object, ByVal onMethod As String)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action, handing each window it opens to the handler, which must close it.
    ''' </summary>
    Sub Answering(ByVal action As Action, ByVal handler As Action(Of Form))
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If shown.Visible AndAlso handled.Add(shown) Then handler(shown)
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action, answering each message box it opens with the given result; returns the
    ''' texts of the boxes shown.
    ''' </summary>
    Function MessagesShown(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Answering(action, Sub(box)
                              If box.GetType().Name <> "MessageBoxForm" Then Return
                              texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                              box.DialogResult = answer
                          End Sub)
        Return texts
    End Function

    ''' <summary>A time given in UTC as local time, as the DMTF conversion gives it.</summary>
    Function Local(ByVal utc As Date) As Date
        Return Date.SpecifyKind(utc, DateTimeKind.Utc).ToLocalTime()
    End Function

    ''' <summary>The texts of a tree's nodes, each child after its parent.</summary>
    Function Texts(ByVal nodes As TreeNodeCollection) As List(Of String)
        Dim all As New List(Of String)
        For Each node As TreeNode In nodes
            all.Add(node.Text)
            all.AddRange(Texts(node.Nodes))
        Next
        Return all
    End Function

End Module
