Imports Microsoft.Win32
Imports EnumInstalledPrograms

Public Class Softwares
    ''' <summary>
    ''' Lists the programs of the registry's Uninstall key: name, version and publisher. Each row
    ''' keeps the program's UninstallString in its Tag.
    ''' </summary>
    Public Shared Function GetInstalledPrograms(ByVal lstSoft As ListView)
        Fill(lstSoft, InstalledProgram.Read(Registry.LocalMachine, InstalledProgram.UninstallKey))
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the programs of the Uninstall key and of its 32-bit twin under Wow6432Node.
    ''' </summary>
    Public Shared Function GetInstalledProgramson64bit(ByVal lstSoft As ListView)
        Fill(lstSoft, InstalledProgram.Read(Registry.LocalMachine, InstalledProgram.UninstallKey))
        Fill(lstSoft, InstalledProgram.Read(Registry.LocalMachine, InstalledProgram.UninstallKey32On64))
        Return Nothing
    End Function

    Private Shared Sub Fill(ByVal lstSoft As ListView, ByVal programs As List(Of InstalledProgram))
        For Each program As InstalledProgram In programs
            Dim row As ListViewItem = lstSoft.Items.Add(program.DisplayName)
            row.SubItems.Add(program.Version)
            row.SubItems.Add(program.Publisher)
            row.Tag = program.UninstallString
        Next
    End Sub

    ''' <summary>
    ''' Runs the selected program's UninstallString, waits for it, then lists the programs again.
    ''' </summary>
    Public Shared Function UninstallSoftwares(ByVal lstSoft As ListView)
        Uninstall(lstSoft)
        GetInstalledPrograms(lstSoft)
        Return Nothing
    End Function

    Public Shared Function UninstallSoftwares64bit(ByVal lstSoft As ListView)
        Uninstall(lstSoft)
        GetInstalledProgramson64bit(lstSoft)
        Return Nothing
    End Function

    Private Shared Sub Uninstall(ByVal lstSoft As ListView)
        Shell(lstSoft.SelectedItems(0).Tag, AppWinStyle.NormalFocus, True)
        lstSoft.Items.Clear()
    End Sub
End Class
