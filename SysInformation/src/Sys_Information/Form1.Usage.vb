' Drives the form's live readouts: one timer samples CPU load from a performance counter, another
' reads physical memory from My.Computer.Info, and both push rounded percentages into progress
' bars and labels, while the refresh button reloads data and resets counter.
Option Explicit On


Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32

Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub toolrefbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolrefbut.Click
        lblstatus.Text = "Refreshing Data...."
        lblstatus.Visible = True
        Updat()
        ' Calls the Shown handler with empty arguments to rerun its loading.
        Form1_Shown(Nothing, Nothing)
        lblstatus.Visible = False
        counter = 60
        bttnStopUpdateTimer.Checked = False

        MsgBox("Datas Refreshed", MsgBoxStyle.Information)
    End Sub

    Private Sub tmrCPU_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCPU.Tick
        ' CInt rounds the counter's fractional sample, so 37.6 shows as 38.
        prsCPU.Value = CInt(perCPU.NextValue())


        lblCPU.Text = "CPU Usage : " & prsCPU.Value.ToString & " %"
        Me.Text = "Sys Information (" & Functiod.os.getOsBitness() & "-bit) CPU Usage : " & prsCPU.Value.ToString & " %"
    End Sub

    Private Sub tmrRM_Tick(sender As Object, e As EventArgs) Handles tmrRM.Tick

        Dim ramtotal As String
        Dim ramfree As String
        Dim rampre As String

        ramtotal = My.Computer.Info.TotalPhysicalMemory
        ramfree = My.Computer.Info.AvailablePhysicalMemory
        ' Bytes divided by 1024 three times give gigabytes to two decimals, e.g. 17179869184
        ' becomes 16.
        ramtotal = Math.Round(ramtotal / 1024 / 1024 / 1024, 2)
        ramfree = Math.Round(ramfree / 1024 / 1024 / 1024, 2)
        Dim Used As String
        Used = ramtotal - ramfree

        ' With 16 total and 4 free, Used is 12, giving 75 percent.
        rampre = CInt(Math.Round(((Used / ramtotal) * 100), 0))

        lblRM.Text = "Ram : " & ramfree & " GB free in " & ramtotal & " GB (" & rampre & "% Used)"
        prsRM.Maximum = 100
        prsRM.Value = rampre
        lblmempr.Text = rampre & " %"
    End Sub


End Class
End Namespace
