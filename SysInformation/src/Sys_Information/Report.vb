' Builds a hardware and operating-system report as text when the form loads, and lets the user
' copy it to the clipboard or save it to a file. Report_Load first creates a clsWMI, whose
' constructor runs all of its WMI queries at once and keeps one value per property. It then
' replaces RichTextBox1's text with a block built from those values and from My.Computer, and
' appends hard-disk and per-module RAM sections queried directly from WMI. The clipboard and save
' handlers export whatever text RichTextBox1 holds afterwards.
Imports System.Management
Imports Functiod

Namespace Sys_Information
Public Class Report
    ''' <summary>
    ''' Runs once on form load and does all the WMI work on the UI thread, so the form appears only
    ''' after every query has finished.
    ''' </summary>
    Private Sub Report_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Creating clsWMI runs all its searchers inside New, so every ws property read below is
        ' already filled in and triggers no further query.
        Dim ws As New clsWMI
        Dim osMemory As String = My.Computer.Info.TotalPhysicalMemory
        Dim Mem As String = My.Computer.Info.AvailablePhysicalMemory
        ' The String holds the byte count, and this arithmetic converts it to Double and the
        ' rounded result back to String. For example, 17179869184 bytes becomes "16" GB.
        osMemory = Math.Round(osMemory / 1024 / 1024 / 1024, 2)
        Mem = Math.Round(Mem / 1024 / 1024 / 1024, 2)
        ' Both operands are already rounded to two places, so the used amount is a difference of
        ' rounded GB values. For example, 16 GB total minus 6 GB available (6442450944 bytes)
        ' gives 10.
        Dim UsedMemory As String = osMemory - Mem
        ' With 10 used out of 16, 10/16*100 is 62.5, and Math.Round's default to-even rounding
        ' turns that into 62.
        Dim Usage As String = CInt(Math.Round(((UsedMemory / osMemory) * 100), 0))
        ' This assignment replaces any earlier text, and every later write in this method appends
        ' with &=. The block ends with the hard-disk heading, so the disk loop's entries follow
        ' straight under it.
        RichTextBox1.Text = "Report as per " & (My.Computer.Clock.LocalTime & " Report of " & My.User.Name) & vbCrLf & vbCrLf & _
        "------Operating System---------" & vbCrLf & vbCrLf & _
        "Operating System : " & My.Computer.Info.OSFullName & vbCrLf & _
         "Registered User : " & ws.OsRegUser & vbCrLf & _
         "Manufacturer : " & ws.OsManu & vbCrLf & _
         "Serial Number : " & ws.OsSerial & vbCrLf & _
         "Installed Date : " & os.InstallationDate & vbCrLf & _
         "Last Bootup Time : " & os.LastBootUpTime & vbCrLf & _
         "Uptime : " & os.Uptime & vbCrLf & _
         "System Name : " & Environment.MachineName & vbCrLf & _
       "Os Archtecture : " & os.getOsBitness & "-bit" & vbCrLf & _
       "Service Pack : " & ws.CSDVersion & vbCrLf & _
       "Build Number : " & ws.OsBuildNum & vbCrLf & _
       "Build Type : " & ws.OsBuildType & vbCrLf & _
       "Os Version : " & ws.OsVersion & vbCrLf & _
        vbCrLf & "-------Operating Sysem-------" & vbCrLf & vbCrLf & _
        "Ram : " & Mem & " GB available in " & osMemory & " GB that is " & Usage & "% Used" & vbCrLf & vbCrLf & _
          "------------Motherboard-------------" & vbCrLf & vbCrLf & _
         "Motherboard Model : " & ws.BseBrdPro & vbCrLf & _
         "Motherboard Manufacturer : " & ws.BseBrdManu & vbCrLf & _
         "Motherboard Serial : " & ws.BseBrdSer & vbCrLf & vbCrLf & _
           "----------Motherboard--------------" & vbCrLf & vbCrLf & _
            "-------BIOS-----" & vbCrLf & vbCrLf & _
         "BIOS Manufacturer : " & ws.BiosManu & vbCrLf & _
         "BIOS Version : " & ws.BiosVersion & vbCrLf & _
        "BIOS Release Date : " & Bios.ReleaseDate & vbCrLf & vbCrLf & _
         "--------BIOS-----" & vbCrLf & vbCrLf & _
         "----------CPU (Processor)-------" & vbCrLf & vbCrLf & _
             "CPU : " & ws.ProcessorName & vbCrLf & _
             "Manufacturer : " & ws.ProcessorManu & vbCrLf & _
             "No.Of.Cores : " & ws.ProcessorCores & vbCrLf & _
             "Socket Designation : " & ws.ProSocket & vbCrLf & _
             "No Of Logical Processors : " & ws.NoOfLogicalPro & vbCrLf & _
             "Stepping : " & ws.ProStepping & vbCrLf & vbCrLf & _
             "-----------CPU(Processor)------------" & vbCrLf & vbCrLf & _
         "----------Graphic Card--------------" & vbCrLf & vbCrLf & _
            "Graphic Card : " & ws.VideoCardName & vbCrLf & _
            "Screen Width : " & My.Computer.Screen.Bounds.Width & vbCrLf & _
             "Screen Height : " & My.Computer.Screen.Bounds.Height & vbCrLf & _
            "Bits Per Pixel : " & ws.VideoBPP & vbCrLf & _
            "Frequency : " & ws.VideoFre & vbCrLf & _
             "Adapter RAM : " & Math.Round(ws.VideoAdapRAM / 1024 / 1024 / 1024, 0) & " GB" & vbCrLf & _
        "Video Driver Release Date : " & GraphicsDriver.DriverDate & vbCrLf & vbCrLf & _
            "-------------Graphic Card---------" & vbCrLf & vbCrLf & _
            "----------Hard disk--------" & vbCrLf & vbCrLf
        ' These are declared once, outside the module loop, and overwritten for each module. Every
        ' Select below ends in Case Else, so each one is set again on every pass.
        Dim Format, MemoryType, InterleavePosition, TypeDetail As Object
        Try
            ' An exception anywhere in this query or loop ends the disk section silently. Lines
            ' appended before the failure stay in the report.
            Dim searcher As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_DiskDrive")
            ' Each physical disk gets a blank line and then its own block of fields, in the order
            ' WMI returns them.
            For Each queryObj As ManagementObject In searcher.Get()
                RichTextBox1.Text &= vbCrLf
                RichTextBox1.Text += "HarddiskName : " & queryObj("caption") & vbCrLf
                RichTextBox1.Text += "Harddisk Type : " & queryObj("mediatype") & vbCrLf
                ' Size is in bytes and is rounded to whole GB. For example, 500107862016 bytes is
                ' about 465.76, which shows as 466.
                RichTextBox1.Text += "Harddisk Size : " & Math.Round(queryObj("size") / 1024 / 1024 / 1024, 0) & " GB" & vbCrLf
                RichTextBox1.Text += "Device ID : " & queryObj("deviceid") & vbCrLf
                RichTextBox1.Text += "Firmware Revision : " & queryObj("firmwarerevision") & vbCrLf
                RichTextBox1.Text += "Interface Type : " & queryObj("interfacetype") & vbCrLf
                RichTextBox1.Text += "Total Cylinders : " & queryObj("totalcylinders") & vbCrLf
                RichTextBox1.Text += "Total Heads : " & queryObj("totalheads") & vbCrLf
                RichTextBox1.Text += "Total Sectors : " & queryObj("totalsectors") & vbCrLf
                RichTextBox1.Text += "Total Tracks : " & queryObj("totaltracks") & vbCrLf
                RichTextBox1.Text += "Tracks Per Cylinder : " & queryObj("trackspercylinder") & vbCrLf
            Next
        Catch err As Exception
        End Try
        ' This section has a separate Try, so a failure in the disk section above does not stop
        ' the RAM section, and the reverse also holds.
        Try
            Dim memSearcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_PhysicalMemory")

            For Each memQueryObj As ManagementObject In memSearcher.Get()
                ' The opening rule is written once per module, before that module's fields. The
                ' matching closing rule is written only once, after the loop.
                RichTextBox1.Text &= "-------------RAM Details--------------------" & vbCrLf
                RichTextBox1.Text &= "Caption : " & memQueryObj("Caption") & vbCrLf
                ' GB to two places, e.g. 4294967296 bytes gives 4; a 536870912-byte module gives
                ' 0.5.
                RichTextBox1.Text &= "Capacity : " & Math.Round(memQueryObj("capacity") / 1024 / 1024 / 1024, 2) & " GB" & vbCrLf
                RichTextBox1.Text &= "BankLabel : " & memQueryObj("BankLabel") & vbCrLf
                RichTextBox1.Text &= "DataWidth : " & memQueryObj("DataWidth") & vbCrLf

                ' Format
                Select Case memQueryObj("FormFactor")
                    ' Maps the FormFactor code to a name for codes 0 through 23. Any other value,
                    ' including a missing one, falls to Case Else.
                    Case "0"
                        Format = "Unknown"
                    Case "1"
                        Format = "Other"
                    Case "2"
                        Format = "SIP"
                    Case "3"
                        Format = "DIP"
                    Case "4"
                        Format = "ZIP"
                    Case "5"
                        Format = "SOJ"
                    Case "6"
                        Format = "Proprietary"
                    Case "7"
                        Format = "SIMM"
                    Case "8"
                        Format = "DIMM"
                    Case "9"
                        Format = "TSOP"
                    Case "10"
                        Format = "PGA"
                    Case "11"
                        Format = "RIMM"
                    Case "12"
                        Format = "SODIMM"
                    Case "13"
                        Format = "SRIMM"
                    Case "14"
                        Format = "SMD"
                    Case "15"
                        Format = "SSMP"
                    Case "16"
                        Format = "QFP"
                    Case "17"
                        Format = "TQFP"
                    Case "18"
                        Format = "SOIC"
                    Case "19"
                        Format = "LLC"
                    Case "20"
                        Format = "PLCC"
                    Case "21"
                        Format = "BGA"
                    Case "22"
                        Format = "FPBGA"
                    Case "23"
                        Format = "LGA"
                    Case Else
                        Format = "Sorry Not Found"
                End Select

                RichTextBox1.Text &= "Form Factor : " & Format & vbCrLf


                ' Names MemoryType codes 0 through 21. A code above 21 gets "Sorry Not Found".
                Select Case memQueryObj("MemoryType")
                    Case "0"
                        MemoryType = "Unknown"
                    Case "1"
                        MemoryType = "Other"
                    Case "2"
                        MemoryType = "DRAM"
                    Case "3"
                        MemoryType = "Synchronous DRAM"
                    Case "4"
                        MemoryType = "Cache DRAM"
                    Case "5"
                        MemoryType = "EDO"
                    Case "6"
                        MemoryType = "EDRAM"
                    Case "7"
                        MemoryType = "VRAM"
                    Case "8"
                        MemoryType = "SRAM"
                    Case "9"
                        MemoryType = "RAM"
                    Case "10"
                        MemoryType = "ROM"
                    Case "11"
                        MemoryType = "Flash"
                    Case "12"
                        MemoryType = "EEPROM"
                    Case "13"
                        MemoryType = "FEPROM"
                    Case "14"
                        MemoryType = "EPROM"
                    Case "15"
                        MemoryType = "CDRAM"
                    Case "16"
                        MemoryType = "3DRAM"
                    Case "17"
                        MemoryType = "SDRAM"
                    Case "18"
                        MemoryType = "SGRAM"
                    Case "19"
                        MemoryType = "RDRAM"
                    Case "20"
                        MemoryType = "DDR"
                    Case "21"
                        MemoryType = "DDR2"
                    Case Else
                        MemoryType = "Sorry Not Found"
                End Select

                RichTextBox1.Text &= "Memory Type : " & MemoryType & vbCrLf


                ' InterleaveDataDepth is printed as returned, with no mapping.
                RichTextBox1.Text &= "Interleave Data Depth : " & memQueryObj("InterleaveDataDepth") & vbCrLf

                ' Only 0, 1 and 2 are named; any other position goes to Case Else.
                Select Case memQueryObj("InterleavePosition")
                    Case "0"
                        InterleavePosition = "NonInterleaved"
                    Case "1"
                        InterleavePosition = "FirstPosition"
                    Case "2"
                        InterleavePosition = "Second Position"
                    Case Else
                        InterleavePosition = "Sorry Not Found"
                End Select

                RichTextBox1.Text &= "Interleave Position : " & InterleavePosition & vbCrLf

                RichTextBox1.Text &= "Part Number : " & memQueryObj("PartNumber") & vbCrLf
                RichTextBox1.Text &= "Serial Number : " & memQueryObj("SerialNumber") & vbCrLf
                RichTextBox1.Text &= "Speed : " & memQueryObj("Speed") & vbCrLf
                RichTextBox1.Text &= "Total Width : " & memQueryObj("TotalWidth") & vbCrLf


                ' Each Case matches exactly one power of two from 1 to 4096. Any value that equals
                ' none of them, for example 132, gets "Sorry Not Found".
                Select Case memQueryObj("TypeDetail")
                    Case "1"
                        TypeDetail = "Reserved"
                    Case "2"
                        TypeDetail = "Other"
                    Case "4"
                        TypeDetail = "Unknown"
                    Case "8"
                        TypeDetail = "First-Paged"
                    Case "16"
                        TypeDetail = "Static Column"
                    Case "32"
                        TypeDetail = "Pseudo-Static"
                    Case "64"
                        TypeDetail = "RAMBUS"
                    Case "128"
                        TypeDetail = "Synchronous"
                    Case "256"
                        TypeDetail = "CMOS"
                    Case "512"
                        TypeDetail = "EDO"
                    Case "1024"
                        TypeDetail = "Window DRAM"
                    Case "2048"
                        TypeDetail = "Cache DRAM"
                    Case "4096"
                        TypeDetail = "Nonvolatile"
                    Case Else
                        TypeDetail = "Sorry Not Found"
                End Select

                RichTextBox1.Text &= "Type Detail : " & TypeDetail & vbCrLf

            Next
        Catch err As Exception
        End Try

        ' This comes after both Try blocks, so it is written even when no memory module was
        ' returned or a query failed.
        RichTextBox1.Text &= "------------RAM Details-----------------"
        ' The footer is appended last, after every section, whatever happened in the queries
        ' above.
        RichTextBox1.Text &= vbCrLf & "Report Created by Selvaren Soft's Sys Information v6.0" & vbCrLf & vbCrLf & _
          "Copyright © 2010 - 2011 Selvaren Soft. All Rights Reserved."
        ' This only drops the local reference; the values were already copied into the text.
        ws = Nothing
    End Sub
    ''' <summary>
    ''' Runs a fixed set of WMI queries once, in its constructor, and stores one value per property
    ''' in String fields. Read-only properties then return those fields as Object. When a query
    ''' returns several instances, each loop overwrites the fields, so the last instance enumerated
    ''' wins. When a query returns none, its fields stay Nothing.
    ''' </summary>
    Public Class clsWMI
        ' Declare new objects and pointers
        Private objVid As ManagementObjectSearcher
        Private objOs As ManagementObjectSearcher
        Private objBB As ManagementObjectSearcher
        Private objBS As ManagementObjectSearcher
        Private objPro As ManagementObjectSearcher
        Private objDs As ManagementObjectSearcher
        Private objPo As ManagementObjectSearcher
        Private objKY As ManagementObjectSearcher
        Private objBt As ManagementObjectSearcher

        ''' <summary>
        ''' Shared loop variable for every For Each in New; after the constructor it still refers to
        ''' the last object enumerated.
        ''' </summary>
        Private objMgmt As ManagementObject

        ' Declare new variables
        Private m_videoCardNm As String
        ''' <summary>
        ''' Each field is written only in New, by the loop for its WMI class, and read only through
        ''' the matching property.
        ''' </summary>
        Private m_CSDVersion As String
        Private m_OsSerial As String
        Private m_OsManu As String
        Private m_OsBuildNum As String
        Private m_OsBuildType As String
        Private m_OsVersion As String
        Private m_OsRegUser As String
        Private m_OsRegOrg As String

        Private m_BiosManu As String
        Private m_biosVers As String

        Private m_MoModel As String
        Private m_MoManufa As String
        Private m_MoSerial As String

        Private m_Processor As String
        Private m_ProManu As String
        Private m_ProCores As String
        Private m_NoOfLgPro As String
        Private m_ProStep As String
        Private m_ProSocket As String

        Private m_VidoBPP As String
        Private m_VidoAdapRM As String
        Private m_VidoDrivrVer As String

        Private m_frequency As String
        Private m_MouseName As String
        Private m_MouseManu As String
        Private m_MousePNP As String
        Private m_KYName As String
        Private m_KYPNP As String

        Private m_BatAvl As String
        Private m_BatStatus As String
        Private m_BatCap As String
        Private m_BatType As String
        Private m_BatDVolt As String
        Private m_BatEsRnTm As String
        Private m_BatEsChRm As String

        ' Initialize the variable retrieval
        Public Sub New()
            ' The one-argument constructor leaves the scope at the default WMI namespace. No query
            ' runs until Get() is called in the loops below.
            objVid = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_VideoController")
            objOs = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_OperatingSystem")
            objBB = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_BaseBoard")
            objBS = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_BIOS")
            objPro = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_Processor")
            objDs = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_DisplayConfiguration")
            objPo = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_PointingDevice")
            objKY = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_Keyboard")
            objBt = New ManagementObjectSearcher _
            ("SELECT * FROM Win32_Battery")

            ' Loops for other WMI controllers
            For Each objMgmt In objBt.Get()
                ' The battery and keyboard loops run before any On Error statement, so a failure
                ' in them leaves New as an exception, and Report_Load does not catch it.
                m_BatAvl = objMgmt("availability")
                m_BatStatus = objMgmt("batterystatus")
                m_BatCap = objMgmt("caption")
                m_BatType = objMgmt("chemistry")
                m_BatDVolt = objMgmt("designvoltage")
                m_BatEsRnTm = objMgmt("estimatedruntime")
                m_BatEsChRm = objMgmt("estimatedchargeremaining")
            Next

            ' Only the last keyboard instance's name and PnP ID are kept.
            For Each objMgmt In objKY.Get()
                m_KYName = objMgmt("name")
                m_KYPNP = objMgmt("pnpdeviceid")
            Next

            For Each objMgmt In objPo.Get()
                m_MouseName = objMgmt("caption")
                ' Once any On Error Resume Next has executed, it stays in effect for the rest of
                ' New. From then on, a failing read leaves that field unchanged and execution
                ' moves on to the next statement. The repeated statements only re-arm the same
                ' handler.
                On Error Resume Next
                m_MouseManu = objMgmt("manufacturer")
                On Error Resume Next
                m_MousePNP = objMgmt("pnpdeviceid")
            Next

            ' If Win32_BIOS returns no instance, BiosManu and BiosVersion stay Nothing.
            For Each objMgmt In objBS.Get()
                m_BiosManu = objMgmt("manufacturer")
                m_biosVers = objMgmt("smbiosbiosversion")
            Next

            ' The refresh rate comes from Win32_DisplayConfiguration, not from the
            ' video-controller loop.
            For Each objMgmt In objDs.Get()
                m_frequency = objMgmt("displayfrequency")
            Next

            ' The base-board reads run under Resume Next only after this loop's first statement
            ' has executed. If no pointing device was found earlier, that is the first handler
            ' armed.
            For Each objMgmt In objBB.Get()
                On Error Resume Next
                m_MoModel = objMgmt("product")
                On Error Resume Next
                m_MoManufa = objMgmt("manufacturer")
                On Error Resume Next
                m_MoSerial = objMgmt("serialnumber")
            Next

            For Each objMgmt In objVid.Get()
                m_videoCardNm = objMgmt("caption")
                On Error Resume Next
                ' ToString on a missing property throws, so with the handler active the field
                ' keeps its earlier value, or Nothing. With several controllers, the name and
                ' these values can come from different instances.
                m_VidoBPP = objMgmt("currentbitsperpixel").ToString
                On Error Resume Next
                m_VidoAdapRM = objMgmt("adapterram").ToString
                On Error Resume Next
                m_VidoDrivrVer = objMgmt("driverversion").ToString
            Next


            ' The service-pack string, serial number, build data, registered user and organization
            ' all come from the last Win32_OperatingSystem instance.
            For Each objMgmt In objOs.Get()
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
                m_OsRegUser = objMgmt("RegisteredUser")
                On Error Resume Next
                m_OsRegOrg = objMgmt("organization")
            Next

            ' Core and logical-processor counts come from the last processor instance, so on a
            ' multi-socket machine they describe one socket only.
            For Each objMgmt In objPro.Get()
                On Error Resume Next
                m_Processor = objMgmt("name")
                On Error Resume Next
                m_ProManu = objMgmt("manufacturer")
                On Error Resume Next
                m_ProCores = objMgmt("numberofcores")
                On Error Resume Next
                m_NoOfLgPro = objMgmt("numberoflogicalprocessors")
                On Error Resume Next
                ' m_ProStep holds the processor's caption property, and ProStepping returns that
                ' caption.
                m_ProStep = objMgmt("caption")
                On Error Resume Next
                m_ProSocket = objMgmt("socketdesignation")
            Next
        End Sub


        ''' <summary>
        ''' This and every property below returns the value cached in New without querying WMI
        ''' again. They are typed Object even though the fields are Strings.
        ''' </summary>
        Public ReadOnly Property BatteryEstChRm() As Object
            Get
                BatteryEstChRm = m_BatEsChRm
            End Get
        End Property

        Public ReadOnly Property batteryRunTime() As Object
            Get
                batteryRunTime = m_BatEsRnTm
            End Get
        End Property

        Public ReadOnly Property BatteryDeVolt() As Object
            Get
                BatteryDeVolt = m_BatDVolt
            End Get
        End Property

        Public ReadOnly Property BatteryType() As Object
            Get
                BatteryType = m_BatType
            End Get
        End Property

        Public ReadOnly Property BatteryCaption() As Object
            Get
                BatteryCaption = m_BatCap
            End Get
        End Property

        Public ReadOnly Property BatteryStatus() As Object
            Get
                BatteryStatus = m_BatStatus
            End Get
        End Property

        Public ReadOnly Property BatteryAvl() As Object
            Get
                BatteryAvl = m_BatAvl
            End Get
        End Property

        Public ReadOnly Property OsRegUser() As Object
            Get
                OsRegUser = m_OsRegUser
            End Get
        End Property

        Public ReadOnly Property OsRegOrg() As Object
            Get
                OsRegOrg = m_OsRegOrg
            End Get
        End Property

        Public ReadOnly Property KEYBrdNM() As Object
            Get
                KEYBrdNM = m_KYName
            End Get
        End Property

        Public ReadOnly Property KEYBrdPNP() As Object
            Get
                KEYBrdPNP = m_KYPNP
            End Get
        End Property

        Public ReadOnly Property MouseName() As Object
            Get
                MouseName = m_MouseName
            End Get
        End Property

        Public ReadOnly Property MouseManu() As Object
            Get
                MouseManu = m_MouseManu
            End Get
        End Property

        Public ReadOnly Property MousePNP() As Object
            Get
                MousePNP = m_MousePNP
            End Get
        End Property

        Public ReadOnly Property VideoFre() As Object
            Get
                VideoFre = m_frequency
            End Get
        End Property

        Public ReadOnly Property VideoBPP() As Object
            Get
                VideoBPP = m_VidoBPP
            End Get
        End Property

        ''' <summary>
        ''' This is adapter RAM in bytes as a String; Report_Load divides it to GB and rounds to
        ''' zero places. For example, 536870912 bytes is 0.5, which rounds to even and shows as 0.
        ''' </summary>
        Public ReadOnly Property VideoAdapRAM() As Object
            Get
                VideoAdapRAM = m_VidoAdapRM
            End Get
        End Property

        Public ReadOnly Property VideoVersion() As Object
            Get
                VideoVersion = m_VidoDrivrVer
            End Get
        End Property


        Public ReadOnly Property ProcessorName() As Object
            Get
                ProcessorName = m_Processor
            End Get
        End Property


        Public ReadOnly Property ProcessorManu() As Object
            Get
                ProcessorManu = m_ProManu
            End Get
        End Property

        Public ReadOnly Property ProcessorCores() As Object
            Get
                ProcessorCores = m_ProCores
            End Get
        End Property

        Public ReadOnly Property NoOfLogicalPro() As Object
            Get
                NoOfLogicalPro = m_NoOfLgPro
            End Get
        End Property

        Public ReadOnly Property ProStepping() As Object
            Get
                ProStepping = m_ProStep
            End Get
        End Property

        Public ReadOnly Property ProSocket() As Object
            Get
                ProSocket = m_ProSocket
            End Get
        End Property

        Public ReadOnly Property BseBrdPro() As Object
            Get
                BseBrdPro = m_MoModel
            End Get
        End Property

        Public ReadOnly Property BseBrdManu() As Object
            Get
                BseBrdManu = m_MoManufa
            End Get
        End Property

        Public ReadOnly Property BseBrdSer() As Object
            Get
                BseBrdSer = m_MoSerial
            End Get
        End Property


        Public ReadOnly Property BiosManu() As Object
            Get
                BiosManu = m_BiosManu
            End Get
        End Property

        Public ReadOnly Property BiosVersion() As Object
            Get
                BiosVersion = m_biosVers
            End Get
        End Property

        Public ReadOnly Property OsBuildType() As Object
            Get
                OsBuildType = m_OsBuildType
            End Get
        End Property

        Public ReadOnly Property OsVersion() As Object
            Get
                OsVersion = m_OsVersion
            End Get
        End Property

        Public ReadOnly Property OsBuildNum() As Object
            Get
                OsBuildNum = m_OsBuildNum
            End Get
        End Property

        Public ReadOnly Property VideoCardName() As Object
            Get
                VideoCardName = m_videoCardNm
            End Get
        End Property

        Public ReadOnly Property CSDVersion() As Object
            Get
                CSDVersion = m_CSDVersion
            End Get
        End Property

        Public ReadOnly Property OsSerial() As Object
            Get
                OsSerial = m_OsSerial
            End Get
        End Property

        Public ReadOnly Property OsManu() As Object
            Get
                OsManu = m_OsManu
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Copies the plain text only, so no rich-text formatting reaches the clipboard.
    ''' </summary>
    Private Sub CopytoClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopytoClipboardToolStripMenuItem.Click
        My.Computer.Clipboard.SetText(RichTextBox1.Text)
    End Sub

    ''' <summary>
    ''' Writes RichTextBox1's current contents to a file the user picks. The dialog appends the
    ''' selected filter's extension when the name has none, so choosing the second filter without
    ''' typing an extension gives a .rept file, which is written as plain text.
    ''' </summary>
    Private Sub SaveReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveReportToolStripMenuItem.Click
        ' Create object for saving

        Try
            ' Errors from the dialog or the write are shown by the Catch below.
            Dim SaveFileDialog1 As New SaveFileDialog

            ' Set the properties

            ' Set the title
            SaveFileDialog1.Title = "Save"

            ' Set the filetypes
            SaveFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf| Report File (*.rept)|*.rept"


            ' An .rtf file is written as rich text, any other as plain text.
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Save it using name given
                RichTextBox1.SaveFile(SaveFileDialog1.FileName, If(SaveFileDialog1.FileName.EndsWith(".rtf", StringComparison.OrdinalIgnoreCase), RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText))
            End If
        Catch ex As Exception
            ' Reports the failure in a critical message box and leaves the report text unchanged.
            MsgBox("Error Saving Report: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class
End Namespace
