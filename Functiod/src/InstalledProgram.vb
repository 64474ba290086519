Imports Microsoft.Win32

Namespace Global.EnumInstalledPrograms
    ''' <summary>
    ''' A program listed under the registry's Uninstall keys.
    ''' </summary>
    Public Class InstalledProgram
        Public Const UninstallKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Public Const UninstallKey32On64 As String = "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall"

        Public DisplayName, Version, Publisher, UninstallString As String
        ' An update names the program it belongs to in ParentKeyName.
        Public IsUpdate As Boolean

        ''' <summary>
        ''' The programs of one Uninstall key: one for each subkey that has a DisplayName.
        ''' </summary>
        Public Shared Function Read(ByVal machine As RegistryKey, ByVal keyName As String) As List(Of InstalledProgram)
            Dim programs As New List(Of InstalledProgram)
            Using uninstall As RegistryKey = machine.OpenSubKey(keyName)
                If uninstall Is Nothing Then Return programs
                For Each name As String In uninstall.GetSubKeyNames()
                    Using entry As RegistryKey = uninstall.OpenSubKey(name)
                        If entry.GetValue("DisplayName") IsNot Nothing Then
                            programs.Add(New InstalledProgram With {.DisplayName = entry.GetValue("DisplayName"), .Version = entry.GetValue("DisplayVersion"), .Publisher = entry.GetValue("Publisher"), .UninstallString = entry.GetValue("UninstallString"), .IsUpdate = entry.GetValue("ParentKeyName") IsNot Nothing})
                        End If
                    End Using
                Next
            End Using
            Return programs
        End Function

        ''' <summary>
        ''' The programs of both Uninstall keys of the named computer ("" is this machine), updates
        ''' left out unless includeUpdates.
        ''' </summary>
        Public Shared Function GetInstalledPrograms(ByVal computerName As String, ByVal includeUpdates As Boolean) As List(Of InstalledProgram)
            Dim machine As RegistryKey = If(computerName = "", Registry.LocalMachine, RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, computerName))
            Dim programs As List(Of InstalledProgram) = Read(machine, UninstallKey)
            programs.AddRange(Read(machine, UninstallKey32On64))
            If Not includeUpdates Then programs.RemoveAll(Function(program) program.IsUpdate)
            Return programs
        End Function
    End Class
End Namespace
