Imports System
Imports System.Threading
Imports System.Management
Imports System.Diagnostics
Imports System.Windows.Forms
Imports Microsoft.Win32
Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
End Namespace
