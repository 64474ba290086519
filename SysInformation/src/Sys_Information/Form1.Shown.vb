Imports System.Management

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once the window is first displayed and fills both trees: memory modules, then disk
    ''' drives, then drive temperatures added under the disk nodes.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Index of the current module's top node, used to reach it through treeRAM.Nodes(j); valid
        ' only because the tree is cleared first and each Add appends at the end.
        Dim j As Integer = 0
        treeRAM.Nodes.Clear()
        ' Any exception here ends the memory list at the module being filled and is shown; nodes
        ' already added stay in the tree.
        Try
            Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_PhysicalMemory")
            For Each queryObj As ManagementObject In searcher.Get()
                treeRAM.Nodes.Add(queryObj("Caption"))
                ' Capacity is in bytes and is shown in GiB to two places, e.g. 8589934592 / 1024 /
                ' 1024 / 1024 = 8, shown as "8 GB"; a 512 MiB module gives "0.5 GB".
                treeRAM.Nodes(j).Nodes.Add("Capacity : " & Math.Round(queryObj("capacity") / 1024 / 1024 / 1024, 2) & " GB")
                treeRAM.Nodes(j).Nodes.Add("BankLabel : " & queryObj("BankLabel"))
                treeRAM.Nodes(j).Nodes.Add("DataWidth : " & queryObj("DataWidth"))
                ' The WMI value is compared with the listed strings; any value not listed,
                ' including one above 23, shows "Sorry Not Found".
                Select Case queryObj("FormFactor")
                    Case "0"
                        Dim FF As String = "Unknown"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "1"
                        Dim FF As String = "Other"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "2"
                        Dim FF As String = "SIP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "3"
                        Dim FF As String = "DIP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "4"
                        Dim FF As String = "ZIP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "5"
                        Dim FF As String = "SOJ"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "6"
                        Dim FF As String = "Proprietary"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "7"
                        Dim FF As String = "SIMM"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "8"
                        Dim FF As String = "DIMM"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "9"
                        Dim FF As String = "TSOP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "10"
                        Dim FF As String = "PGA"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "11"
                        Dim FF As String = "RIMM"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "12"
                        Dim FF As String = "SODIMM"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "13"
                        Dim FF As String = "SRIMM"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "14"
                        Dim FF As String = "SMD"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "15"
                        Dim FF As String = "SSMP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "16"
                        Dim FF As String = "QFP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "17"
                        Dim FF As String = "TQFP"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "18"
                        Dim FF As String = "SOIC"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "19"
                        Dim FF As String = "LLC"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "20"
                        Dim FF As String = "PLCC"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "21"
                        Dim FF As String = "BGA"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "22"
                        Dim FF As String = "FPBGA"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case "23"
                        Dim FF As String = "LGA"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                    Case Else
                        Dim FF As String = "Sorry Not Found"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : " & FF)
                End Select
                ' Codes above 21 are not listed and show "Sorry Not Found".
                Select Case queryObj("MemoryType")
                    Case "0"
                        Dim MT As String = "Unknown"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "1"
                        Dim MT As String = "Other"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "2"
                        Dim MT As String = "DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "3"
                        Dim MT As String = "Synchronous DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "4"
                        Dim MT As String = "Cache DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "5"
                        Dim MT As String = "EDO"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "6"
                        Dim MT As String = "EDRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "7"
                        Dim MT As String = "VRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "8"
                        Dim MT As String = "SRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "9"
                        Dim MT As String = "RAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "10"
                        Dim MT As String = "ROM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "11"
                        Dim MT As String = "Flash"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "12"
                        Dim MT As String = "EEPROM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "13"
                        Dim MT As String = "FEPROM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "14"
                        Dim MT As String = "EPROM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "15"
                        Dim MT As String = "CDRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "16"
                        Dim MT As String = "3DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "17"
                        Dim MT As String = "SDRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "18"
                        Dim MT As String = "SGRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "19"
                        Dim MT As String = "RDRAM"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "20"
                        Dim MT As String = "DDR"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case "21"
                        Dim MT As String = "DDR2"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                    Case Else
                        Dim MT As String = "Sorry Not Found"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : " & MT)
                End Select
                treeRAM.Nodes(j).Nodes.Add("Interleave Data Depth : " & queryObj("InterleaveDataDepth"))
                Select Case queryObj("InterleavePosition")
                    Case "0"
                        Dim IP As String = "NonInterleaved"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : " & IP)
                    Case "1"
                        Dim IP As String = "FirstPosition"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : " & IP)
                    Case "2"
                        Dim IP As String = "Second Position"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : " & IP)
                    Case Else
                        Dim IP As String = "Sorry Not Found"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : " & IP)
                End Select
                treeRAM.Nodes(j).Nodes.Add("Part Number : " & queryObj("PartNumber"))
                treeRAM.Nodes(j).Nodes.Add("Serial Number : " & queryObj("SerialNumber"))
                treeRAM.Nodes(j).Nodes.Add("Speed : " & queryObj("Speed"))
                treeRAM.Nodes(j).Nodes.Add("Total Width : " & queryObj("TotalWidth"))
                ' Only the single power-of-two values listed are matched; any other value,
                ' including a sum of two of them such as 128 + 4 = 132, shows "Sorry Not Found".
                Select Case queryObj("TypeDetail")
                    Case "1"
                        Dim TD As String = "Reserved"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "2"
                        Dim TD As String = "Other"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "4"
                        Dim TD As String = "Unknown"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "8"
                        Dim TD As String = "First-Paged"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "16"
                        Dim TD As String = "Static Column"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "32"
                        Dim TD As String = "Pseudo-Static"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "64"
                        Dim TD As String = "RAMBUS"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "128"
                        Dim TD As String = "Synchronous"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "256"
                        Dim TD As String = "CMOS"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "512"
                        Dim TD As String = "EDO"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "1024"
                        Dim TD As String = "Window DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "2048"
                        Dim TD As String = "Cache DRAM"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case "4096"
                        Dim TD As String = "Nonvolatile"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                    Case Else
                        Dim TD As String = "Sorry Not Found"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : " & TD)
                End Select
                treeRAM.ExpandAll()
                ' Advanced only after all child nodes of this module are added, so j keeps
                ' pointing at its top node throughout.
                j = j + 1
            Next
        Catch ex As Exception
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try
        ' Plays the same role for the disk tree as j does for the memory tree.
        Dim k As Integer = 0
        trehrddsk.Nodes.Clear()
        ' Only ManagementException is caught here; any other exception leaves this handler, and
        ' the temperature step below does not run.
        Try
            Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_DiskDrive")
            For Each queryObj As ManagementObject In searcher.Get()
                trehrddsk.Nodes.Add(queryObj("Caption"))
                ' The PNP device ID names the disk in the temperature step below.
                trehrddsk.Nodes(k).Tag = queryObj("PNPDeviceID")
                trehrddsk.Nodes(k).Nodes.Add("Media Type : " & queryObj("MediaType"))
                ' Size is in bytes, e.g. 500107862016 / 1024 / 1024 / 1024 is about 465.76, shown
                ' as "466 GB".
                trehrddsk.Nodes(k).Nodes.Add("Size : " & Math.Round(queryObj("Size") / 1024 / 1024 / 1024, 0) & " GB")
                trehrddsk.Nodes(k).Nodes.Add("Device ID : " & queryObj("DeviceID"))
                trehrddsk.Nodes(k).Nodes.Add("Firmware Revision : " & queryObj("FirmwareRevision"))
                trehrddsk.Nodes(k).Nodes.Add("Interface Type : " & queryObj("InterfaceType"))
                trehrddsk.Nodes(k).Nodes.Add("Total Cylinders : " & queryObj("TotalCylinders"))
                trehrddsk.Nodes(k).Nodes.Add("Total Heads : " & queryObj("TotalHeads"))
                trehrddsk.Nodes(k).Nodes.Add("Total Sectors : " & queryObj("TotalSectors"))
                trehrddsk.Nodes(k).Nodes.Add("Total Tracks : " & queryObj("TotalTracks"))
                trehrddsk.Nodes(k).Nodes.Add("Tracks Per Cylinder : " & queryObj("TracksPerCylinder"))
                k = k + 1
            Next
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & err.Message)
        End Try

        ' Each result is attached to the disk node whose PNP device ID its instance name begins
        ' with, followed by "_", so the order and number of results do not matter.
        Try
            ' Uses the root\WMI namespace rather than root\CIMV2, so this query is made separately
            ' from the two above.
            Dim searcher As New ManagementObjectSearcher("root\WMI",
                "SELECT * FROM MSStorageDriver_ATAPISmartData")
            For Each queryObj As ManagementObject In searcher.Get()
                ' The raw vendor-specific block is read as a byte array; the temperature is taken
                ' from its temperature entry.
                Dim data() As Byte = DirectCast(queryObj.GetPropertyValue("VendorSpecific"), Byte())
                'Get the index of entry where HDD temp (0xC2) is recorded: after a 2-byte revision come
                'up to 30 attribute entries of 12 bytes, each starting with its ID
                Dim entry As Integer = -1
                For a As Integer = 2 To Math.Min(data.Length - 6, 350) Step 12
                    If data(a) = &HC2 Then entry = a : Exit For
                Next
                ' The value is the entry's first raw byte, five bytes after its ID. Without such an
                ' entry no temperature is shown.
                For Each disk As TreeNode In trehrddsk.Nodes
                    If entry >= 0 AndAlso InStr(1, CStr(queryObj("InstanceName")), disk.Tag & "_", CompareMethod.Text) = 1 Then disk.Nodes.Add("Temperature : " & data(entry + 5) & " ºC")
                Next
            Next
        Catch err As ManagementException
            MsgBox("An error occurred while querying for WMI data: " & err.Message)
        End Try
        ' Called after the temperature step so that the temperature nodes, added last, are shown
        ' expanded as well.
        trehrddsk.ExpandAll()
    End Sub
End Class
End Namespace
