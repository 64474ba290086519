Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

Public Class internetConnectionAvaliable
    ''' <summary>
    ''' "Connected" or "Not Connected", the two texts the check for updates selects on.
    ''' </summary>
    Public Shared Function IsConnectionAvailable()
        If NetworkInterface.GetIsNetworkAvailable() Then
            Return "Connected"
        Else
            Return "Not Connected"
        End If
    End Function

    ''' <summary>
    ''' This machine's IPv4 address as text.
    ''' </summary>
    Public Shared Function IpAddress()
        For Each address As IPAddress In Dns.GetHostAddresses(Dns.GetHostName())
            If address.AddressFamily = AddressFamily.InterNetwork Then Return address.ToString()
        Next
        Return Nothing
    End Function
End Class
