Public Class Processes
    ''' <summary>
    ''' Fills the list with a row per running process: its name, private memory in KB and Id.
    ''' </summary>
    Public Shared Function EnumerateProcess(ByVal lstProc As ListView)
        lstProc.Items.Clear()
        For Each p As Process In Process.GetProcesses()
            Try
                lstProc.Items.Add(New ListViewItem(New String() {p.ProcessName, FormatNumber(Math.Round(p.PrivateMemorySize64 / 1024), 0), p.Id}))
            Catch ex As InvalidOperationException
                ' The process ended while the list was read.
            End Try
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Ends the selected process and waits until it has gone; the caller reloads the list.
    ''' </summary>
    Public Shared Function EndProcess(ByVal lstProc As ListView)
        Dim p As Process = Process.GetProcessById(lstProc.SelectedItems(0).SubItems(2).Text)
        p.Kill()
        p.WaitForExit()
        Return Nothing
    End Function

    ''' <summary>
    ''' Ends the selected process and removes its row, without reloading the list.
    ''' </summary>
    Public Shared Function DoubleClickEndProcess(ByVal lstProc As ListView)
        EndProcess(lstProc)
        lstProc.SelectedItems(0).Remove()
        Return Nothing
    End Function
End Class
