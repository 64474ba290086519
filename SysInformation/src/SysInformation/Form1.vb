' Builds a single-window system information viewer. On load it fills labels from WMI queries, the
' registry, My.Computer and the screen, then starts timers that keep CPU, memory, clock and
' process figures current. The nested clsWMI class runs all of its WMI queries once in its
' constructor and only hands back stored values, so Form1_Load creates it and reads its properties
' straight into labels. After the form is shown, installed programs are gathered on a background
' thread and passed back to the UI thread through Invoke, while disks, sound devices and startup
' commands are queried on the UI thread. Opening one of panShut, panSet and panFile through its
' button hides the other two.
Imports System.Management
Namespace SysInformation
Public Class Form1


    ''' <summary>
    ''' Collects hardware and OS details through WMI. Each searcher field is built with its query up
    ''' front, the constructor enumerates them and copies selected properties into string fields,
    ''' and the read-only properties return those strings as Object. Where a query returns several
    ''' instances, such as more than one video controller or processor, each pass of a loop
    ''' overwrites the fields, so the values of the last instance are kept.
    ''' </summary>
    Private Class clsWMI
        'Video Card Information
        Private objVid As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_VideoController")

        'CPU Information
         Private objPro As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")

        'Operating System
         Private objOS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")

        'Motherboard
         Private objBB As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard")

        'Bios
         Private objBS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_BIOS")

        'Processor
         Private objPr As System.Management.ManagementObjectSearcher

        'Motherboard
         Private objMO As System.Management.ManagementObjectSearcher

        'Display Screen
         Private objDS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_DisplayConfiguration")

        Private objMgmt As System.Management.ManagementObject

        'Variable For Video Card
         Private m_videoCard As String
        'Variable for processor
         Private m_Processor As String

        'Variables for OS
         Private m_OsBuildType As String
         ''' <summary>
         ''' OS values come from the Win32_OperatingSystem query. Each one stays Nothing if the
         ''' query yields no instance or if an error skips its assignment.
         ''' </summary>
         Private m_OsBuildNumber As String
         Private m_OsSerial As String
         Private m_OsManufacturer As String
         Private m_OsCsdVersion As String
         Private m_OsVersion As String
         Private m_OsArchitecture As String
         Private m_OsCsName As String

        'Variables for Motherboard
         Private m_MoModel As String
         Private m_MoManufa As String
         Private m_MoSerial As String

        'Vairables for BIOS
         Private m_BiosManu As String
         Private m_BiosVers As String

        'Vairables for CPU
         Private m_proManu As String
         ''' <summary>
         ''' Core and logical processor counts are kept as strings; the numeric WMI values are
         ''' converted when they are assigned.
         ''' </summary>
         Private m_ProCores As String
         Private m_NoOfLgPro As String
         Private m_ProStep As String
         Private m_ProSocket As String

        'Vairables for Display and Sound
         Private m_VidoBPP As String
         Private m_VidoAdapRM As String
         Private m_VidoDrivrVer As String
         Private m_frequency As String


        ''' <summary>
        ''' All WMI work happens here, so constructing clsWMI blocks the caller until every query
        ''' has been enumerated, and later property reads do no further querying. The loops run in
        ''' this order: display configuration, BIOS, baseboard, OS, video controller, processor.
        ''' Once the first On Error Resume Next has run inside the baseboard loop, it stays in force
        ''' for the rest of the constructor. From then on, a failed read is skipped and leaves its
        ''' field at its previous value or Nothing. The display and BIOS reads before it have no
        ''' such handler.
        ''' </summary>
        Public Sub New()
            'Retrieval Code for the Video Panel
            For Each objMgmt As System.Management.ManagementObject In objDS.Get()
                'Display Screen
                m_frequency = objMgmt("displayfrequency")
            Next

            'BIOS Retrieval
            For Each objMgmt As System.Management.ManagementObject In objBS.Get()
                'BIOS Manufacture
                m_BiosManu = objMgmt("manufacturer")
                'BIOS Version
                m_BiosVers = objMgmt("smbiosbiosversion")
            Next

            'MotherBoard Retrieval Code
            For Each objMgmt As System.Management.ManagementObject In objBB.Get()
                'MotherBoard Model
                On Error Resume Next
                ' The indexer returns Nothing for a property without a value, and assigning that
                ' to a String field leaves the field Nothing rather than raising an error.
                m_MoModel = objMgmt("product")
                'MotherBoard Manufacture
                On Error Resume Next
                m_MoManufa = objMgmt("manufacturer")
                'MotherBoard Serial
                On Error Resume Next
                m_MoSerial = objMgmt("serialnumber")
            Next

            'Retreival Code for the OperatingSystem
            For Each objMgmt As System.Management.ManagementObject In objOS.Get()

                'Build Type
                m_OsBuildType = objMgmt("buildtype")
                'Build Number
                On Error Resume Next
                m_OsBuildNumber = objMgmt("buildnumber")
                'OS Install Serial
                On Error Resume Next
                m_OsSerial = objMgmt("serialnumber")
                'OS Manufacture
                On Error Resume Next
                m_OsManufacturer = objMgmt("manufacturer")
                'OS Service Pack
                On Error Resume Next
                m_OsCsdVersion = objMgmt("csdversion")
                'OS Version
                On Error Resume Next
                m_OsVersion = objMgmt("Version")
                'OS Architecture
                On Error Resume Next
                ' osarchitecture is read like the others; Form1_Load shows fallback text when it
                ' comes back empty or Nothing.
                m_OsArchitecture = objMgmt("osarchitecture")
                'Computer Name
                On Error Resume Next
                m_OsCsName = objMgmt("csname")

            Next

            'Retrieval Code for the Video Panel
            For Each objMgmt As System.Management.ManagementObject In objVid.Get()
                'Video Descriptipn
                On Error Resume Next
                ' Caption is assigned directly without ToString, so a missing caption gives
                ' Nothing instead of an error.
                m_videoCard = objMgmt("caption")
                'BPP
                On Error Resume Next
                ' ToString on a property that comes back Nothing raises an error; Resume Next then
                ' skips the assignment and m_VidoBPP keeps its earlier value.
                m_VidoBPP = objMgmt("currentbitsperpixel").ToString
                'Video Card RAM
                On Error Resume Next
                ' AdapterRAM is a byte count. It is kept as a string here and divided down to
                ' megabytes in Form1_Load.
                m_VidoAdapRM = objMgmt("adapterram").ToString
                'Video Driver Version
                On Error Resume Next
                m_VidoDrivrVer = objMgmt("driverversion").ToString
            Next


            'Retrieval COde For Processor
            For Each objMgmt As System.Management.ManagementObject In objPro.Get()
                'What Processor Model
                On Error Resume Next
                m_Processor = objMgmt("name")
                'Processor Manufacture
                On Error Resume Next
                m_proManu = objMgmt("manufacturer")
                'Processor Cores
                On Error Resume Next
                m_ProCores = objMgmt("numberofcores")
                'Processor Logical Cores
                On Error Resume Next
                m_NoOfLgPro = objMgmt("numberoflogicalprocessors")
                'Processor Stepping
                On Error Resume Next
                ' ProStepping returns this value, which is the processor's Caption property.
                m_ProStep = objMgmt("caption")
                'Processor Socket
                On Error Resume Next
                m_ProSocket = objMgmt("socketdesignation")
            Next
        End Sub
        ''' <summary>
        ''' Each read-only property below returns one stored string typed as Object. Callers
        ''' concatenate it with &amp; or compare it with "", and late binding turns these back into
        ''' string operations; a Nothing value concatenates as an empty string.
        ''' </summary>
        Public ReadOnly Property VideoFre() As Object
            Get
                Return Me.m_frequency
            End Get
        End Property

        Public ReadOnly Property VideoBPP() As Object
            Get
                Return Me.m_VidoBPP
            End Get
        End Property

        Public ReadOnly Property VideoAdapRAM() As Object
            Get
                Return Me.m_VidoAdapRM
            End Get
        End Property

        Public ReadOnly Property VideoVersion() As Object
            Get
                Return Me.m_VidoDrivrVer
            End Get
        End Property

        Public ReadOnly Property ProSocket() As Object
            Get
                Return Me.m_ProSocket
            End Get
        End Property

        Public ReadOnly Property ProStepping() As Object
            Get
                Return Me.m_ProStep
            End Get
        End Property

        Public ReadOnly Property NoOfLogicalPro() As Object
            Get
                Return Me.m_NoOfLgPro
            End Get
        End Property

        Public ReadOnly Property ProcessorCores() As Object
            Get
                Return Me.m_ProCores
            End Get
        End Property

        Public ReadOnly Property ProcessorManu() As Object
            Get
                Return Me.m_proManu
            End Get
        End Property

        Public ReadOnly Property BIOSVersion() As Object
            Get
                Return Me.m_BiosVers
            End Get
        End Property

        Public ReadOnly Property BIOSManu() As Object
            Get
                Return Me.m_BiosManu
            End Get
        End Property

        Public ReadOnly Property MoSerial() As Object
            Get
                Return Me.m_MoSerial
            End Get
        End Property

        Public ReadOnly Property MoManufacturer() As Object
            Get
                Return Me.m_MoManufa
            End Get
        End Property

        Public ReadOnly Property MoModel() As Object
            Get
                Return Me.m_MoModel
            End Get
        End Property

        Public ReadOnly Property OSCsName() As Object
            Get
                Return Me.m_OsCsName
            End Get
        End Property

        Public ReadOnly Property OperatingSystemArchite() As Object
            Get
                Return Me.m_OsArchitecture
            End Get
        End Property

        Public ReadOnly Property OperatingSystemVersion() As Object
            Get
                Return Me.m_OsVersion
            End Get
        End Property

        Public ReadOnly Property OperatingSystemCSDVersion() As Object
            Get
                Return Me.m_OsCsdVersion
            End Get
        End Property

        Public ReadOnly Property OperatingSystemManufacturer() As Object
            Get
                Return Me.m_OsManufacturer
            End Get
        End Property

        Public ReadOnly Property OperatingSystemSerialNumb() As Object
            Get
                Return Me.m_OsSerial
            End Get
        End Property

        Public ReadOnly Property OperatingSystemBuildNumb() As Object
            Get
                Return Me.m_OsBuildNumber
            End Get
        End Property

        Public ReadOnly Property OperatingSystemBuildType() As Object
            Get
                Return Me.m_OsBuildType
            End Get
        End Property

        Public ReadOnly Property ProcessorName() As Object
            Get
                Return Me.m_Processor
            End Get
        End Property

        Public ReadOnly Property VideoCard() As Object
            Get
                Return Me.m_videoCard
            End Get
        End Property
    End Class


    'Program Getter Code
    Private Structure Args
        ''' <summary>
        ''' Args carries the two values BG_GetPrograms needs through Thread.Start, which accepts a
        ''' single Object. The structure is boxed there and unboxed again on the worker thread.
        ''' </summary>
        Public ComputerName As String
        Public IncludeUpdates As Boolean
    End Structure
    ''' <summary>
    ''' Dlgt has the same signature as GetProgramsFinished, so Invoke can call it with the program
    ''' list as its only argument.
    ''' </summary>
    Private Delegate Sub Dlgt(ByVal Results As List(Of EnumInstalledPrograms.InstalledProgram))
    ''' <summary>
    ''' Runs on the worker thread started by Form1_Shown or Button4_Click. The list is built off the
    ''' UI thread. Me.Invoke then runs GetProgramsFinished on the UI thread and waits for it,
    ''' because ProgramsLvw and Me.Enabled belong to that thread.
    ''' </summary>
    Private Sub BG_GetPrograms(ByVal Arguments As Object)

        ' Assigning the Object to an Args variable unboxes the copy that was passed to
        ' Thread.Start.
        Dim Arg As Args = Arguments

        Dim InstalledPrograms As List(Of EnumInstalledPrograms.InstalledProgram) = EnumInstalledPrograms.InstalledProgram.GetInstalledPrograms(Arg.ComputerName, Arg.IncludeUpdates)
        ' The list is wrapped in an Object array because Invoke passes arguments as an array that
        ' matches the delegate's parameters.
        Me.Invoke(New Dlgt(AddressOf GetProgramsFinished), New Object() {InstalledPrograms})

    End Sub

    ''' <summary>
    ''' Fills ProgramsLvw with one row per program: name, version, then "Yes" or "No" for whether it
    ''' is an update. The form is re-enabled whether or not a list came back, which ends the
    ''' disabled state set before the thread started.
    ''' </summary>
    Private Sub GetProgramsFinished(ByVal InstalledPrograms As List(Of EnumInstalledPrograms.InstalledProgram))

        If Not InstalledPrograms Is Nothing Then
            Dim Li As ListViewItem

            For Cnt As Integer = 0 To InstalledPrograms.Count - 1

                Li = New ListViewItem(InstalledPrograms(Cnt).DisplayName)
                Li.SubItems.Add(New ListViewItem.ListViewSubItem(Li, InstalledPrograms(Cnt).Version))
                ' Both branches add the row; only the text of the third column differs.
                If InstalledPrograms(Cnt).IsUpdate = True Then
                    Li.SubItems.Add(New ListViewItem.ListViewSubItem(Li, "Yes"))
                    ProgramsLvw.Items.Add(Li)
                Else
                    Li.SubItems.Add(New ListViewItem.ListViewSubItem(Li, "No"))
                    ProgramsLvw.Items.Add(Li)
                End If
            Next

        End If
        Me.Enabled = True


    End Sub
    'Load Code
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        'Find Screen Information
        '------------------------------------------
        Dim BitsPerPixel, ScreenHeight, ScreenWidth As String
        ' Screen figures come from the primary screen and are converted to strings on assignment.
        ' For example, 32, 1080 and 1920 later give "Display : 1920 x 1080 @ 32 Bit".
        BitsPerPixel = My.Computer.Screen.BitsPerPixel
        ScreenHeight = My.Computer.Screen.Bounds.Height
        ScreenWidth = My.Computer.Screen.Bounds.Width
        '------------------------------------------


        'WMI Related Variables
        Const mstrKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion"
        ' Registered owner and organisation are read from the CurrentVersion key. GetValue returns
        ' the Nothing default when a value is absent, and that concatenates as an empty string in
        ' the labels.
        Dim mstrOwner As String
        Dim mstrOrgan As String
        Dim wmi As clsWMI
        Dim p As Process


        ' Creating clsWMI runs every WMI query synchronously on the UI thread during Load, so the
        ' window appears only after all of them finish.
        wmi = New clsWMI()
        With wmi
            lblGraphicCard.Text = "Graphic Card : " & .VideoCard
            lblProcessor.Text = "Processor : " & .ProcessorName
            lblCPUNm.Text = "Processor : " & .ProcessorName
            lblType1.Text = "Build Type : " & .OperatingSystemBuildType
            lblBuildNum.Text = "Build Number : " & .OperatingSystemBuildNumb
            ' OSFullName supplies the product name and the WMI build number is appended; for
            ' example, a build of 19045 ends the text with "Build 19045".
            lblOsNm.Text = "Operating System : " & My.Computer.Info.OSFullName & " Build " & .OperatingSystemBuildNumb
            lblser.Text = "Serial : " & .OperatingSystemSerialNumb
            lblManu.Text = "Manufacturer : " & .OperatingSystemManufacturer
            ' Comparing with "" treats Nothing the same as an empty string, so a missing CSD
            ' version shows the no-service-pack text.
            If .OperatingSystemCSDVersion <> "" Then
                lblCsdVersion.Text = "Service Pack : " & .OperatingSystemCSDVersion
            Else
                lblCsdVersion.Text = "Service Pack : No Service Packs Installed"
            End If
            lblOsVersion.Text = "Version : " & .OperatingSystemVersion
            If .OperatingSystemArchite <> "" Then
                lblOsArchitec.Text = "OS Architecture : " & .OperatingSystemArchite
            Else
                lblOsArchitec.Text = "OS Architecture : No Information Found"
            End If
            lblMoModel.Text = "Model : " & .MoModel
            lblCsName.Text = "Computer Name : " & .OSCsName
            lblmomanu.Text = "Manufacturer : " & .MoManufacturer
            lblMoSerial.Text = "Serial : " & .MoSerial
            lblbiosmanu.Text = "Manufacturer : " & .BIOSManu
            lblbiosver.Text = "Version : " & .BIOSVersion
            lblCPUManuf.Text = "Manufacturer : " & .ProcessorManu
            lblNoOfCrs.Text = "No.Of.Cores : " & .ProcessorCores
            lblNoOfLP.Text = "No.Of.Logical Processors : " & .NoOfLogicalPro
            lblCPUVersion.Text = "Stepping : " & .ProStepping
            lblCPUSocket.Text = "Socket Designation : " & .ProSocket
            lblVidoDevi.Text = "Device : " & .VideoCard
            ' Adapter RAM arrives as a byte string. Dividing twice by 1024 gives megabytes,
            ' rounded to a whole number; for example, 2147483648 becomes 2048 mb.
            lblVidoAdpRM.Text = "Adapter RAM : " & Math.Round(.VideoAdapRAM / 1024 / 1024, 0) & " mb"
            lblBPP.Text = "Bits Per Pixel : " & .VideoBPP
            lblVidodriVer.Text = "Video Driver Version : " & .VideoVersion
            lblDisFreq.Text = "Frequency : " & .VideoFre & " Hz"
        End With

        ' Width comes first, then height, then colour depth, all taken from the local values read
        ' at the top of Load.
        lblDisplay.Text = "Display : " & ScreenWidth & " x " & ScreenHeight & " @ " & BitsPerPixel & " Bit"
        lblDisHght.Text = "Height : " & ScreenHeight
        lblDisWdth.Text = "Width : " & ScreenWidth

        'Enable the ProgressBar Updater
        tmrCpu.Enabled = True
        ' The timers are enabled here rather than earlier. From this point their Tick handlers
        ' refresh CPU usage, memory, the update countdown and the clock.
        tmrRAM.Enabled = True
        tmrUpdateIN.Enabled = True
        tmrClock.Enabled = True

        'CurrentUser Getter
        lblComputerName.Text = "Computer Name : " & My.Computer.Name & vbCrLf & vbCrLf & "User : " & My.User.Name

        'Registry getter
        '-----Registered User-----
        mstrOwner = My.Computer.Registry.GetValue(mstrKey, "RegisteredOwner", Nothing)
        '-----Registered Organistation-----
        On Error Resume Next
        ' The On Error Resume Next set just above stays in force for the rest of Load. Any failing
        ' read or label update below is skipped and the next statement runs.
        mstrOrgan = My.Computer.Registry.GetValue(mstrKey, "RegisteredOrganization", Nothing)


        On Error Resume Next
        lblRegUser.Text = "Registered User : " & mstrOwner
        lblRegOrgan.Text = "Registered Organisation : " & mstrOrgan

        lblRegOwn2.Text = "Registered User : " & mstrOwner
        lblRegOrgan2.Text = "Registered Organisation : " & mstrOrgan

        'Name of Operating System
        lbloper.Text = "Operating System : " & My.Computer.Info.OSFullName
        'Installation Date
        lblInsDt.Text = "Installed Date : " & Functiod.os.InstallationDate
        'Last Boot Up
        lblLastBootUpTime.Text = "Last Boot Up Time : " & Functiod.os.LastBootUpTime
        'Internet Connection
        lblInternetCon.Text = "Internet : " & Functiod.internetConnectionAvaliable.IsConnectionAvailable
        'IpAddress
        lblIpAddress.Text = "IP Address : " & Functiod.internetConnectionAvaliable.IpAddress


        'Release Date : 
        lblbiosReleDt.Text = "Release Date : " & Functiod.Bios.ReleaseDate
        'Gpu Drivers Release Date
        lblDisDriDt.Text = "Driver Date : " & Functiod.GraphicsDriver.DriverDate

        'Update clock in the status strip
        lblDtandTm.Text = My.Computer.Clock.LocalTime

        'Programs Listing
        '----------------------------------------------------------------------------------------------------------------------------
        Dim n As Integer = 0

        ' Clearing first keeps n equal to the index of the row just added, since Items.Add appends
        ' at the end. Columns are filled in order: name, private memory, start time, process ID.
        ListView1.Items.Clear()
        For Each p In Process.GetProcesses(My.Computer.Name)
            'On error resume next added to False Errors
            On Error Resume Next
            ListView1.Items.Add(p.ProcessName)
            ' Private memory in bytes divided by 1024 gives kilobytes, which are rounded and
            ' formatted with digit grouping and no decimals; for example, 5242880 bytes shows as
            ' 5,120.
            ListView1.Items(n).SubItems.Add(FormatNumber(System.Math.Round(p.PrivateMemorySize64 / 1024), 0))
            ' The start time column is added empty first and filled after, so a start time that
            ' can't be read leaves it empty and the ID stays in its own column.
            ListView1.Items(n).SubItems.Add("")
            ListView1.Items(n).SubItems(2).Text = p.StartTime.ToString.Trim
            ' The process ID becomes the fourth column, index 3, after the start time column that
            ' was reserved first.
            ListView1.Items(n).SubItems.Add(p.Id)
            n = n + 1
        Next
        '====================================================================================================================================
    End Sub
    'On Click Events

    'Shut Down Panel
    Private Sub picPower_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picPower.Click
        ' Opening the shutdown panel hides the settings and file panels; clicking again only hides
        ' it.
        Select Case panShut.Visible
            Case False
                panShut.Visible = True
                panSet.Visible = False
                panFile.Visible = False
            Case True
                panShut.Visible = False
            Case Else
                MsgBox("Something Happened")
        End Select
    End Sub

    'Animation for power button
    Private Sub picPower_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles picPower.MouseHover
        ' Hovering enlarges the icon to 30 by 30; MouseLeave restores it to 25 by 25.
        picPower.Height = 30
        picPower.Width = 30
    End Sub
    Private Sub picPower_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles picPower.MouseLeave
        picPower.Height = 25
        picPower.Width = 25
    End Sub

    'Shutting down PC
    Private Sub bttnShut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnShut.Click
        ' Shell starts the Windows shutdown command with -s, which shuts the machine down. Without
        ' a time argument Windows counts down first, and that countdown is what bttnAbort can
        ' cancel.
        Shell("Shutdown -s")
    End Sub

    'Abort shutdown
    Private Sub bttnAbort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnAbort.Click
        ' -a cancels a shutdown or restart that is still in its countdown.
        Shell("Shutdown -a")
    End Sub

    'Restart Computer
    Private Sub bttnRest_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnRest.Click
        ' -r restarts instead of shutting down, and bttnAbort can also cancel it during the
        ' countdown.
        Shell("Shutdown -r")
    End Sub

    'Open and close the settings panel
    Private Sub picSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picSettings.Click
        ' Same toggle pattern as picPower_Click, applied to the settings panel.
        Select Case panSet.Visible
            Case False
                panShut.Visible = False
                panSet.Visible = True
                panFile.Visible = False
            Case True
                panSet.Visible = False
            Case Else
                MsgBox("Something Fishy Happened")
        End Select
    End Sub

    'Animation for settings button
    Private Sub picSettings_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles picSettings.MouseHover
        picSettings.Height = 30
        picSettings.Width = 30
    End Sub
    Private Sub picSettings_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles picSettings.MouseLeave
        picSettings.Height = 25
        picSettings.Width = 25
    End Sub

    'Links
    '-----------------------------------------------
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Process.Start with a web address opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.dorsatix.example")
    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("http://www.dorsatix.example/index.php/sysinformation")
    End Sub
    '------------------------------------------------

    'Open the About Dialog
    Private Sub bttnAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnAbout.Click
        'Close the panSet vissable
        panSet.Visible = False
        'Otherwise the settings panel will be visible in the Shown dialog
        About.ShowDialog()
    End Sub
    'PerfromanCe 
    '-----------------------------------------------------------
    'Ram Performance
    Private Sub tmrRAM_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRAM.Tick
        ' Memory sizes are held as strings and converted back to numbers for the arithmetic. Both
        ' become gigabytes with two decimals; for example, 17179869184 total and 6442450944 free
        ' give 16 and 6. The bar's maximum is then 16 and its value 10, the memory in use. Maximum
        ' and Value take integers, so fractional gigabytes are rounded when assigned.
        Dim Total As String
        Dim Free As String
        Total = My.Computer.Info.TotalPhysicalMemory
        Free = My.Computer.Info.AvailablePhysicalMemory
        'Convert to GB
        Total = Math.Round(Total / 1024 / 1024 / 1024, 2)
        Free = Math.Round(Free / 1024 / 1024 / 1024, 2)
        prsRM.Maximum = Total
        prsRM.Value = Total - Free
        lblRm.Text = "Ram : " & Free & " GB Available in " & Total & " GB"
    End Sub

    'Displays the usage of % CPU
    Private Sub tmrCpu_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrCpu.Tick
        ' The bar's Value is an integer, so the PerCPU reading is rounded on assignment. The label
        ' then shows that rounded figure rather than the raw reading.
        prsCPUUsge.Value = PerCPU.NextValue
        lblCpuUsage.Text = "CPU Usage : " & prsCPUUsge.Value.ToString & " %"
    End Sub

    'Update in
    Dim sCount As Integer = 58
    ''' <summary>
    ''' sCount is a countdown shared with bttnUpdate_Click. Each tick shows the current value and
    ''' then decrements it, so the label runs from 58 down to 0, and the process list is rebuilt on
    ''' the tick that shows 0. Each step lasts one tmrUpdateIN interval.
    ''' </summary>
    Private Sub tmrUpdateIN_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrUpdateIN.Tick
        lblUpdateIn.Text = "Update in : " & sCount.ToString

        If sCount = 0 Then
            Dim n As Integer
            Dim p As Process
            n = 0
            ListView1.Items.Clear()
            For Each p In System.Diagnostics.Process.GetProcesses(My.Computer.Name)
                'On error resume next added to False Errors
                On Error Resume Next
                ListView1.Items.Add(p.ProcessName)
                ListView1.Items(n).SubItems.Add(FormatNumber(System.Math.Round(p.PrivateMemorySize64 / 1024), 0))
                ListView1.Items(n).SubItems.Add("")
                ListView1.Items(n).SubItems(2).Text = p.StartTime.ToString.Trim
                ListView1.Items(n).SubItems.Add(p.Id)
                n = n + 1
            Next
            ' Disabling and re-enabling the timer restarts its interval, so the next tick comes a
            ' full interval after the rebuild, and sCount starts a new countdown from 58.
            tmrUpdateIN.Enabled = False
            sCount = 58
            tmrUpdateIN.Enabled = True
        Else
            sCount = sCount - 1
        End If

    End Sub


    'Force Update
    Private Sub bttnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnUpdate.Click


        ' Rebuilds the process list at once, then resets the countdown and restarts tmrUpdateIN,
        ' so the next automatic refresh is a full cycle away.
        Dim n As Integer
        Dim p As Process
        n = 0
        ListView1.Items.Clear()
        For Each p In System.Diagnostics.Process.GetProcesses(My.Computer.Name)
            'On error resume next added to False Errors
            On Error Resume Next
            ListView1.Items.Add(p.ProcessName)
            ListView1.Items(n).SubItems.Add(FormatNumber(System.Math.Round(p.PrivateMemorySize64 / 1024), 0))
            ListView1.Items(n).SubItems.Add("")
            ListView1.Items(n).SubItems(2).Text = p.StartTime.ToString.Trim
            ListView1.Items(n).SubItems.Add(p.Id)
            n = n + 1
        Next
        tmrUpdateIN.Enabled = False
        sCount = 58
        tmrUpdateIN.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs after the form is first displayed. It disables the form and starts the
    ''' installed-programs thread, then fills partitions, disks, sound devices and startup commands
    ''' on the UI thread. The worker's Invoke call is handled once the UI thread processes messages,
    ''' and the form stays disabled until then.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        '=========================================================================================================================================
        'Programs Getter 
        '-------------------------------------
        Dim k As Integer = 0
        ' Disabling the whole form blocks input until GetProgramsFinished sets Enabled back to
        ' True.
        Me.Enabled = False
        ProgramsLvw.Items.Clear()
        Dim Arg As Args
        Arg.ComputerName = ""
        Arg.IncludeUpdates = True
        Dim GetProgramsThread As New Threading.Thread(New  _
                Threading.ParameterizedThreadStart(AddressOf BG_GetPrograms))
        ' A background thread does not keep the process alive, so exiting is not held up by an
        ' unfinished listing.
        GetProgramsThread.IsBackground = True
        GetProgramsThread.Start(Arg)
        '-------------------------------------

        '===================================================================
        lstPartitions.Items.Clear()
        ' GetLogicalDrives returns root paths such as C:\, which
        ' lstPartitions_SelectedIndexChanged passes to GetDriveInfo.
        lstPartitions.Items.AddRange(System.IO.Directory.GetLogicalDrives)
        ' Each WMI block catches only ManagementException and reports it in a message box. Any
        ' other exception leaves this handler.
        Try
            ' Get the root CIM namespace.
            Dim scope As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_DiskDrive")
            Dim result As ManagementObject
            ' Loop through the instances.
            For Each result In scope.Get()
                lstHarddisks.Items.Add(result("Caption"))
            Next result
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " _
                  & err.Message)
        End Try
        '===================================================================

        '===================================================================
        'Getting thename of the
        'sound cards
        Try
            ' Get the root CIM namespace.
            Dim scope As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_SoundDevice")
            Dim result As ManagementObject
            ' Loop through the instances.
            For Each result In scope.Get()
                ' Sound device captions are added first as rows; the next query adds manufacturers
                ' to those rows by position.
                ListView2.Items.Add(result("Caption"))
            Next result
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " _
                  & err.Message)
        End Try
        'Manufacturer


        Try
            ' Get the root CIM namespace.
            Dim scope As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_SoundDevice")
            Dim result As ManagementObject
            ' Loop through the instances.
            For Each result In scope.Get()
                ' k pairs each manufacturer with the row at the same index. This relies on the
                ' second Win32_SoundDevice query returning the same devices in the same order as
                ' the first.
                ListView2.Items(k).SubItems.Add(result("Manufacturer"))
                k = k + 1
            Next result
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " _
                  & err.Message)
        End Try
        '===================================================================

        '===================================================================
        'Getting Statup Programs
        Try
            ' Get the root CIM namespace.
            Dim scope As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_StartupCommand")
            Dim result As ManagementObject
            ' Loop through the instances.
            For Each result In scope.Get()
                ListView3.Items.Add(result("Caption"))
            Next result
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " _
                  & err.Message)
        End Try
        'File Name
        Dim i As Integer = 0
        Try
            ' Get the root CIM namespace.
            Dim scope As New ManagementObjectSearcher("root\CIMV2", _
                "SELECT * FROM Win32_StartupCommand")
            Dim result As ManagementObject
            ' Loop through the instances.
            For Each result In scope.Get()
                ' Same pairing as for sound devices: i indexes the row from the caption pass, and
                ' the Command value becomes that row's second column.
                ListView3.Items(i).SubItems.Add(result("Command"))
                i = i + 1
            Next result
        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " _
                  & err.Message)
        End Try
        '===================================================================
    End Sub

    'Clock Tocking
    Private Sub tmrClock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrClock.Tick
        ' Refreshes the date and time text on every tick; Load sets the first value before the
        ' timer's first tick.
        lblDtandTm.Text = "D & T : " & My.Computer.Clock.LocalTime
    End Sub

    'Harddisk View

    Private Sub lstPartitions_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstPartitions.SelectedIndexChanged
        ' The selected item is a root path from GetLogicalDrives. IsReady is checked first because
        ' size and format cannot be read from a drive that is not ready, such as an empty
        ' removable drive.
        Dim DriveName As String = lstPartitions.SelectedItem ' Get the name of the drive

        If My.Computer.FileSystem.GetDriveInfo(DriveName).IsReady = True Then
            ' Sizes are converted from bytes to gigabytes with two decimals and kept as strings;
            ' the arithmetic below converts them back. For example, TotalSize 512110190592 and
            ' AvailableFreeSpace 128849018880 give 476.94 and 120. That is 25 % free and 356.94
            ' used, or 75 %.
            Dim Free As String = Math.Round(My.Computer.FileSystem.GetDriveInfo(DriveName).AvailableFreeSpace / 1024 / 1024 / 1024, 2)
            Dim Total As String = Math.Round(My.Computer.FileSystem.GetDriveInfo(DriveName).TotalSize / 1024 / 1024 / 1024, 2) ' Get the Size of Drive in bytes
            lblTotal.Text = "Total Space: " & Total & " GB"

            Dim Freepercent As String = Math.Round((Free / Total) * 100, 0)
            lblfree.Text = "Free Space: " & Free & " GB ( " & Freepercent & " % Free )"
            Dim DriveType As String = My.Computer.FileSystem.GetDriveInfo(DriveName).DriveFormat ' It is my understanding that what I think of as drive format is called drive type by this class
            lblformat.Text = "Drive Format: " & DriveType

            Dim Used As String = Total - Free
            Dim Usedpercent As String = Math.Round((Used / Total) * 100, 0)

            lblUsedSpace.Text = "Used Space: " & Total - Free & " GB ( " & Usedpercent & " % Used )"

            ' Progress bar limits are integers, so the gigabyte figures are rounded on assignment;
            ' for example, 476.94 becomes 477 and 356.94 becomes 357.
            prsUsdSpace.Maximum = Total
            prsUsdSpace.Value = Total - Free

            prsFreeSpace.Maximum = Total
            prsFreeSpace.Value = Free
        Else
            lblfree.Text = "Free Space: Drive Not Ready"
            lblTotal.Text = "Total Space: Drive Not Ready"
            lblformat.Text = "Drive Format: Drive Not Ready"
            lblUsedSpace.Text = "Used Space: Drive Not Ready"
            ' Both bars are emptied, but their Maximum values stay as set for the last ready
            ' drive.
            prsFreeSpace.Value = 0
            prsUsdSpace.Value = 0
        End If
    End Sub

    'Close Button
    Private Sub bttnExt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnExt.Click
        End
    End Sub

    'picHome Animaion
    Private Sub picHome_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles picHome.MouseHover
        picHome.Width = 30
        picHome.Height = 30
    End Sub
    Private Sub picHome_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles picHome.MouseLeave
        picHome.Height = 25
        picHome.Width = 25
    End Sub

    'Homer Clicker
    Private Sub picHome_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picHome.Click
        ' File panel toggle matching the other two: showing it hides the shutdown and settings
        ' panels.
        Select Case panFile.Visible
            Case True
                panFile.Visible = False
            Case False
                panFile.Visible = True
                panShut.Visible = False
                panSet.Visible = False
            Case Else
                MsgBox("Something Happenend")
        End Select
    End Sub

    'Clear Clipboard
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' Clears all clipboard contents, then confirms with a message box.
        My.Computer.Clipboard.Clear()
        MsgBox("Clipboard Cleaned")
    End Sub

    'Updating the list
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        '===================================================================================================================================
        'Programs Getter 
        '-------------------------------------
        Me.Enabled = False
        ' Same start-up as in Form1_Shown. The list is cleared and the form disabled before the
        ' worker begins, so rows from an earlier run do not mix with the new ones. The button also
        ' cannot be pressed again until GetProgramsFinished re-enables the form.
        ProgramsLvw.Items.Clear()
        Dim Arg As Args
        Arg.ComputerName = ""
        Arg.IncludeUpdates = True
        Dim GetProgramsThread As New Threading.Thread(New  _
                Threading.ParameterizedThreadStart(AddressOf BG_GetPrograms))
        GetProgramsThread.IsBackground = True
        GetProgramsThread.Start(Arg)
        '-------------------------------------
    End Sub
End Class
End Namespace
