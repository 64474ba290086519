' Reads the first processor's name string from the registry.
Imports Microsoft.Win32
Imports System.Management
Imports System.Net.NetworkInformation

Public Class Processor

 Public Shared Function Name()
  ' If the registry read fails, Nothing is returned.
  On Error Resume Next
  Dim ProcessorName As String
  ProcessorName = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0", "ProcessorNameString", Nothing)
  Return ProcessorName
 End Function

End Class
