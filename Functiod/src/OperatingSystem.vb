' Reads operating system facts through WMI and the runtime: install and last boot dates from the
' Win32_OperatingSystem class, uptime text derived from that boot date, and the bitness as text.
' Uptime calls LastBootUpTime.
Imports Microsoft.Win32
Imports System.Math
Imports System.Management

Public Class os

 Public Shared Function InstallationDate()
  Dim TheDateOS As Date
  Dim OSQuery As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
  ' Only the last object returned sets the date; if the query returns none, the default Date is
  ' returned.
  For Each OperatingSystem As ManagementObject In OSQuery.Get
   TheDateOS = ManagementDateTimeConverter.ToDateTime(CStr(OperatingSystem("InstallDate")))
  Next
  Return TheDateOS
 End Function

 Public Shared Function LastBootUpTime()
  Dim TheDateOS As Date
  Dim OSQuery As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
  For Each OperatingSystem As ManagementObject In OSQuery.Get
   TheDateOS = ManagementDateTimeConverter.ToDateTime(CStr(OperatingSystem("lastbootuptime")))
  Next
  Return TheDateOS
 End Function

 Public Shared Function Uptime()
  Dim Div As Double
  Dim Minutes, RestMin As Integer
  ' Milliseconds since the last boot, taken from its time, as a tick count wraps after 24.9 days.
  Dim Milliseconds = (Now - CDate(LastBootUpTime())).TotalMilliseconds
  ' Rounded to whole minutes; for example 125.6 minutes gives 126, Div 2 and RestMin 6, so "126
  ' min or 2 hour and 6 min".
  Minutes = Round(Milliseconds / 1000 / 60)
  Div = Floor(Minutes / 60)
  RestMin = Minutes Mod 60
  ' Exactly 60 minutes still takes the short form, "60 min".
  If Minutes > 60 Then
   Return (Minutes).ToString & " min or " & Div.ToString & " hour and " & RestMin & " min"
  Else
   Return (Minutes).ToString + " min"
  End If
 End Function

 ' Callers compare the text with "32" and "64" and show it as "(64-bit)".
 Public Shared Function getOsBitness()
  If Environment.Is64BitOperatingSystem Then
   Return "64"
  Else
   Return "32"
  End If
 End Function

End Class
