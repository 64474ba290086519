Imports System.Management
Imports System.Windows.Forms

Public Class Startup
    Public Shared Function EnumerateStartupPro(ByVal lstStrPro As ListView)
        Dim objWMIService As ManagementObjectSearcher
        Dim colItems As Management.ManagementObject
        Dim I As Integer
        lstStrPro.Items.Clear()
        Try
            I = 0
            objWMIService = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_StartupCommand")

            For Each colItems In objWMIService.Get()
                lstStrPro.Items.Add(colItems("Caption"))
                ' Sub-items follow the caption in order: command, then user.
                lstStrPro.Items(I).SubItems.Add(colItems("command"))
                lstStrPro.Items(I).SubItems.Add(colItems("user"))
                I = I + 1
            Next
        Catch objException As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " + objException.Message)
        End Try
        Return Nothing
    End Function
End Class
Public Class Bios
    Public Shared Function ReleaseDate()
        Dim BiosReleaseDate As Date
        Dim oMOS As New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
        For Each oMOP As ManagementObject In oMOS.Get
            ' Each instance overwrites the date, so the last one wins; with no instances the
            ' default Date is returned.
            BiosReleaseDate = Management.ManagementDateTimeConverter.ToDateTime(CStr(oMOP("releasedate")))
        Next
        Return BiosReleaseDate
    End Function
End Class

Public Class GraphicsDriver
    Public Shared Function DriverDate()
        Dim GDate As Date
        Dim oMOS As New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
        For Each oMOP As ManagementObject In oMOS.Get
            ' With several video controllers, the last controller's driver date is returned.
            GDate = Management.ManagementDateTimeConverter.ToDateTime(CStr(oMOP("driverdate")))
        Next
        Return GDate
    End Function
End Class
Public Class sound
    Public Shared Function GetSoundDevices(ByVal treSnd As TreeView)
        Dim objWMIService As Management.ManagementObjectSearcher
        Dim colItems As Management.ManagementObject
        Dim I As Integer
        I = 0
        Try
            objWMIService = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_SoundDevice")

            For Each colItems In objWMIService.Get()
                treSnd.Nodes.Add("Sound Device : " & colItems("Caption"))
                treSnd.Nodes(I).Nodes.Add("Manufacturer : " & colItems("Manufacturer"))
                ' Runs once per device, expanding the whole tree each time.
                treSnd.ExpandAll()
                I = I + 1
            Next
        Catch objException As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " + objException.Message)
        End Try
        Return Nothing
    End Function
End Class
Public Class CDRomDrive
    Public Shared Function EnumDrives(ByVal lstOpticalDrves As ListView)
        Dim objWMIService As Management.ManagementObjectSearcher
        Dim colItems As Management.ManagementObject
        Dim I As Integer = 0
        Try
            objWMIService = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_CDROMDrive")
            lstOpticalDrves.Items.Clear()

            For Each colItems In objWMIService.Get()
                lstOpticalDrves.Items.Add(colItems("Caption"))
                ' Id becomes the second column of row I.
                lstOpticalDrves.Items(I).SubItems.Add(colItems("Id"))
                I = I + 1
            Next
        Catch objException As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " + objException.Message)
        End Try
        Return Nothing
    End Function
End Class
