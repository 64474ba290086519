' Gives Form1 a fixed version and build label through a function that takes no arguments.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.Win32
Imports System.Management


Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With no declared return type and Option Strict Off, callers receive the text as Object.
    ''' </summary>
    Function VersionNumber()
        ' The trailing space is part of the returned text.
        Return "v6.0 Build 315 "
    End Function

End Class
End Namespace
