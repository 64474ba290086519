' When the form first appears, this handler fills two tree views from WMI: one top-level node per
' physical memory module and one per disk drive, each with its properties as child nodes. It then
' reads SMART data from the root\WMI namespace and adds a temperature child to each disk node
' whose PNP device ID matches. Each of the three queries sits in its own Try block, so a failure
' in one still lets the next one run. The disk pass must come before the SMART pass, because the
' temperature step finds its disk through the Tag values the disk pass stores.
Imports System.Management

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All three queries run inside this handler on the UI thread, so the form does not respond to
    ''' input until they finish.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' j is the index of the module node just added. Nodes(j) refers to that node only because
        ' the tree starts empty and each loop pass adds exactly one top-level node before j is
        ' incremented.
        Dim j As Integer = 0
        ' Clearing first makes index 0 the first module, which keeps j aligned with the node list.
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
                ' Each code is matched against a string literal through late binding, so a numeric
                ' value of 8 matches "8". Any code not listed from 0 to 23 goes to the Else
                ' branch.
                Select Case queryObj("FormFactor")
                    Case "0"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : Unknown")
                    Case "1"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : Other")
                    Case "2"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SIP")
                    Case "3"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : DIP")
                    Case "4"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : ZIP")
                    Case "5"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SOJ")
                    Case "6"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : Proprietary")
                    Case "7"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SIMM")
                    Case "8"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : DIMM")
                    Case "9"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : TSOP")
                    Case "10"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : PGA")
                    Case "11"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : RIMM")
                    Case "12"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SODIMM")
                    Case "13"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SRIMM")
                    Case "14"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SMD")
                    Case "15"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SSMP")
                    Case "16"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : QFP")
                    Case "17"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : TQFP")
                    Case "18"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : SOIC")
                    Case "19"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : LLC")
                    Case "20"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : PLCC")
                    Case "21"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : BGA")
                    Case "22"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : FPBGA")
                    Case "23"
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : LGA")
                    Case Else
                        treeRAM.Nodes(j).Nodes.Add("Form Factor : Sorry Not Found")
                End Select
                ' Only codes 0 to 21 have labels. Any other value is shown as "Sorry Not Found".
                Select Case queryObj("MemoryType")
                    Case "0"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Unknown")
                    Case "1"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Other")
                    Case "2"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : DRAM")
                    Case "3"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Synchronous DRAM")
                    Case "4"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Cache DRAM")
                    Case "5"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : EDO")
                    Case "6"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : EDRAM")
                    Case "7"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : VRAM")
                    Case "8"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : SRAM")
                    Case "9"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : RAM")
                    Case "10"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : ROM")
                    Case "11"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Flash")
                    Case "12"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : EEPROM")
                    Case "13"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : FEPROM")
                    Case "14"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : EPROM")
                    Case "15"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : CDRAM")
                    Case "16"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : 3DRAM")
                    Case "17"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : SDRAM")
                    Case "18"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : SGRAM")
                    Case "19"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : RDRAM")
                    Case "20"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : DDR")
                    Case "21"
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : DDR2")
                    Case Else
                        treeRAM.Nodes(j).Nodes.Add("Memory Type : Sorry Not Found")
                End Select
                ' Raw values such as this one are concatenated as returned, without any lookup or
                ' unit conversion.
                treeRAM.Nodes(j).Nodes.Add("Interleave Data Depth : " & queryObj("InterleaveDataDepth"))
                ' Only the three positions 0, 1 and 2 are named. Any other value falls through to
                ' the Else branch.
                Select Case queryObj("InterleavePosition")
                    Case "0"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : NonInterleaved")
                    Case "1"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : FirstPosition")
                    Case "2"
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : Second Position")
                    Case Else
                        treeRAM.Nodes(j).Nodes.Add("Interleave Position : Sorry Not Found")
                End Select
                treeRAM.Nodes(j).Nodes.Add("Part Number : " & queryObj("PartNumber"))
                treeRAM.Nodes(j).Nodes.Add("Serial Number : " & queryObj("SerialNumber"))
                treeRAM.Nodes(j).Nodes.Add("Speed : " & queryObj("Speed"))
                treeRAM.Nodes(j).Nodes.Add("Total Width : " & queryObj("TotalWidth"))
                ' TypeDetail is matched as one whole value, with one case per single power of two.
                ' A value with several bits set, such as 128 + 4 = 132, matches no case and is
                ' shown as "Sorry Not Found".
                Select Case queryObj("TypeDetail")
                    Case "1"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Reserved")
                    Case "2"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Other")
                    Case "4"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Unknown")
                    Case "8"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : First-Paged")
                    Case "16"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Static Column")
                    Case "32"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Pseudo-Static")
                    Case "64"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : RAMBUS")
                    Case "128"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Synchronous")
                    Case "256"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : CMOS")
                    Case "512"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : EDO")
                    Case "1024"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Window DRAM")
                    Case "2048"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Cache DRAM")
                    Case "4096"
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Nonvolatile")
                    Case Else
                        treeRAM.Nodes(j).Nodes.Add("Type Detail : Sorry Not Found")
                End Select
                ' The whole tree is expanded again after each module, so the final state is a
                ' fully expanded list whether the loop ends normally or stops early.
                treeRAM.ExpandAll()
                j = j + 1
            Next
        Catch ex As Exception
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try
        ' k plays the same role for disk nodes that j plays for memory nodes, and it relies on the
        ' same clear-then-add-one-per-pass order.
        Dim k As Integer = 0
        trehrddsk.Nodes.Clear()
        ' Unlike the memory section, this block catches only ManagementException. Any other
        ' exception thrown here leaves the handler, and both the temperature step and the final
        ' ExpandAll are then skipped.
        Try
            Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_DiskDrive")
            For Each queryObj As ManagementObject In searcher.Get()
                trehrddsk.Nodes.Add(queryObj("Caption"))
                ' The PNP device ID names the disk in the temperature step below.
                trehrddsk.Nodes(k).Tag = queryObj("PNPDeviceID")
                trehrddsk.Nodes(k).Nodes.Add("Media Type : " & queryObj("MediaType"))
                ' Size is shown in whole GiB. For example, 500107862016 bytes / 1024³ ≈ 465.76,
                ' which is shown as "466 GB". Math.Round with zero places rounds exact halves to
                ' the even number, so 464.5 becomes 464.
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
            ' SMART data comes from a different namespace than the disk list. The two result sets
            ' are joined only through the instance name, not by their position.
            Dim searcher As New ManagementObjectSearcher("root\WMI",
                "SELECT * FROM MSStorageDriver_ATAPISmartData")
            For Each queryObj As ManagementObject In searcher.Get()
                ' The raw vendor-specific block is read as a byte array; the temperature is taken
                ' from its temperature entry.
                Dim data() As Byte = DirectCast(queryObj.GetPropertyValue("VendorSpecific"), Byte())
                'Get the index of entry where HDD temp (0xC2) is recorded: after a 2-byte revision come
                'up to 30 attribute entries of 12 bytes, each starting with its ID
                Dim entry As Integer = -1
                ' a takes the values 2, 14, 26, and so on. The upper bound Length − 6 keeps data(a
                ' + 5) inside the array. For a 512-byte block the limit is 350, so a stops at 350,
                ' which is exactly 30 entries.
                For a As Integer = 2 To Math.Min(data.Length - 6, 350) Step 12
                    ' Exit For keeps the first entry with the temperature ID, so any later
                    ' duplicate is ignored.
                    If data(a) = &HC2 Then entry = a : Exit For
                Next
                ' The value is the entry's first raw byte, five bytes after its ID. Without such an
                ' entry no temperature is shown.
                For Each disk As TreeNode In trehrddsk.Nodes
                    ' InStr with CompareMethod.Text compares without regard to case, and requiring
                    ' a result of 1 forces the match to start at the first character. Appending
                    ' "_" stops a short ID from matching a longer one. For example, a Tag of "X\1"
                    ' does not match the instance "X\10_0", because "X\1_" is not its prefix. The
                    ' byte is shown as a plain integer.
                    If entry >= 0 AndAlso InStr(1, CStr(queryObj("InstanceName")), disk.Tag & "_", CompareMethod.Text) = 1 Then disk.Nodes.Add("Temperature : " & data(entry + 5) & " ºC")
                Next
            Next
        Catch err As ManagementException
            ' MsgBox shows the same text that the MessageBox.Show calls above would show.
            MsgBox("An error occurred while querying for WMI data: " & err.Message)
        End Try
        ' Expanding happens after the temperature children are added so that they are visible as
        ' well. The memory tree is already expanded by the call inside its own loop.
        trehrddsk.ExpandAll()
    End Sub
End Class
End Namespace
