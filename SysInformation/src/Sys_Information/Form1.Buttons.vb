' Handles clicks and pointer moves for the form's two toolbar icons, its logo picture, the
' update-check label and four tab buttons. The icons and the picture grow slightly while the
' pointer is over them and go back to their resting size when it leaves. The update check
' downloads a small text file, compares its content as a version against 6.0 and offers to open
' the download page. Each of the four tab handlers restyles all four buttons and shows exactly one
' of four panels, so the selected look and the visible panel always change together.
Imports Microsoft.VisualBasic.devices
Imports System.Management
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Security.AccessControl
Imports Functiod
Namespace Sys_Information
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grows the info icon from its resting 21 by 23 pixels to a 25 by 25 square; the MouseLeave
    ''' handler must restore those same resting values or the icon stays enlarged.
    ''' </summary>
    Private Sub toolinfobut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolinfobut.MouseEnter
        toolinfobut.Height = 25
        toolinfobut.Width = 25
    End Sub

    Private Sub toolinfobut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolinfobut.MouseLeave
        toolinfobut.Width = 21
        toolinfobut.Height = 23
    End Sub

    ''' <summary>
    ''' Same hover growth as the info icon, 21 by 23 to 25 by 25, so the two toolbar icons behave
    ''' alike.
    ''' </summary>
    Private Sub toolrefbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolrefbut.MouseEnter
        toolrefbut.Width = 25
        toolrefbut.Height = 25
    End Sub

    Private Sub toolrefbut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolrefbut.MouseLeave
        toolrefbut.Width = 21
        toolrefbut.Height = 23
    End Sub

    Private Sub toolinfobut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles toolinfobut.Click
        ' Shown modally, so the main form takes no input until the About dialog closes.
        About.ShowDialog()
    End Sub

    Private Sub SysInfoPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SysInfoPic.Click
        ' Opens the product page with the system's default handler, usually the web browser; it is
        ' the same page the update check offers.
        Process.Start("http://www.vendor.example/sys-information.html")
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the picture, unlike the MouseEnter used for
    ''' the icons, so the one-pixel growth from 64 to 65 shows after a short pause.
    ''' </summary>
    Private Sub SysInfoPic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SysInfoPic.MouseHover
        SysInfoPic.Height = 65
        SysInfoPic.Width = 65
    End Sub

    Private Sub SysInfoPic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SysInfoPic.MouseLeave
        SysInfoPic.Height = 64
        SysInfoPic.Width = 64
    End Sub

    Private Sub lblchfrUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblchfrUp.Click
        ' The label doubles as a status display while the check runs; each matched case below sets
        ' it back to idle text.
        lblchfrUp.Text = "Checking Updates"
        ' The result is matched as text; a value other than the two listed matches no case, so no
        ' message appears and the label keeps "Checking Updates".
        Select Case internetConnectionAvaliable.IsConnectionAvailable
            ' The download below waits up to 100000 milliseconds, that is 100 seconds, with no
            ' progress dialog and an empty user name and password, and the handler runs on the UI
            ' thread, so the form does not respond meanwhile.
            Case "Connected"
                ' A failed download, read or page opening is shown, and the label is reset.
                Try
                    ' The file is downloaded to a fixed path, over any copy left by an earlier
                    ' check, and read back straight away, so the whole file content is the version.
                    My.Computer.Network.DownloadFile("http://www.vendor.example/uploads/update6_0.txt", "C://Windows//Temp//update6_0.txt", "", "", False, 100000, True)
                    Dim myUpdate As String = My.Computer.FileSystem.ReadAllText("C://Windows//Temp//update6_0.txt")
                    ' Compared as version numbers, so "10.0" is newer than "6.0" and "6.0" with a
                    ' trailing newline is not.
                    If New Version(myUpdate.Trim) > New Version("6.0") Then
                        ' Reached only when the text parses as a Version of two to four numeric
                        ' parts above 6.0, e.g. "6.1", "6.0.1" or "7.0"; text such as "6" or "abc"
                        ' makes the Version constructor throw and ends in the Catch.
                        If MsgBox("Update Available Do you want to go to download page now ?", _
                                        MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                        "Please Confirm") = MsgBoxResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.vendor.example/sys-information.html")
                            ' The downloaded file is deleted on every path after reading.
                            My.Computer.FileSystem.DeleteFile("C://Windows//Temp//update6_0.txt")
                            ' Whichever answer is given, the check ends the same way: the file is
                            ' removed and the label returns to its idle text.
                            lblchfrUp.Text = "Check for Update"
                        Else
                            My.Computer.FileSystem.DeleteFile("C://Windows//Temp//update6_0.txt")
                            lblchfrUp.Text = "Check for Update"
                        End If
                    Else
                        ' Equal or lower versions land here, e.g. "6.0" or "5.9".
                        MsgBox("You are using the latest version of the software")
                        My.Computer.FileSystem.DeleteFile("C://Windows//Temp//update6_0.txt")
                        lblchfrUp.Text = "Check for Update"
                    End If
                Catch ex As Exception
                    ' ex.Message gives the cause, such as a timeout, a network error, an
                    ' unparsable version string or a file problem.
                    MsgBox("Error Checking for Updates: " & ex.Message, MsgBoxStyle.Critical, "Error")
                    lblchfrUp.Text = "Check for Update"
                End Try
            Case "Not Connected"
                ' Nothing is downloaded in this case.
                MsgBox("Error Connecting to Internet", MsgBoxStyle.Critical, "Error")
                lblchfrUp.Text = "Check for Updates"
        End Select
    End Sub

    ''' <summary>
    ''' The selected button gets a white background and black text, and its mouse-over and
    ''' mouse-down colors are also white so the flat button does not change color when hovered or
    ''' pressed; the other three get transparent backgrounds and white text. bttnPro pairs with
    ''' panpro.
    ''' </summary>
    Private Sub bttnPro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnPro.Click

        bttnPro.BackColor = Color.White
        bttnGen.BackColor = Color.Transparent
        bttnHrd.BackColor = Color.Transparent
        bttnSoft.BackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseOverBackColor = Color.White
        bttnGen.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseDownBackColor = Color.White
        bttnGen.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnPro.ForeColor = Color.Black
        bttnGen.ForeColor = Color.White
        bttnHrd.ForeColor = Color.White
        bttnSoft.ForeColor = Color.White

        ' Only one of the four panels is left visible; a new tab needs its button and panel added
        ' to all four handlers, or panels could overlap.
        pangen.Visible = False
        pansoft.Visible = False
        panpro.Visible = True
        panhrd.Visible = False
    End Sub

    ''' <summary>
    ''' Same styling as bttnPro_Click, with bttnGen as the selected button and pangen as the only
    ''' visible panel.
    ''' </summary>
    Private Sub bttnGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnGen.Click

        bttnPro.BackColor = Color.Transparent
        bttnGen.BackColor = Color.White
        bttnHrd.BackColor = Color.Transparent
        bttnSoft.BackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseOverBackColor = Color.White
        bttnHrd.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseDownBackColor = Color.White
        bttnHrd.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnPro.ForeColor = Color.White
        bttnGen.ForeColor = Color.Black
        bttnHrd.ForeColor = Color.White
        bttnSoft.ForeColor = Color.White

        pangen.Visible = True
        pansoft.Visible = False
        panpro.Visible = False
        panhrd.Visible = False
    End Sub

    ''' <summary>
    ''' Same styling pattern, with bttnSoft selected and pansoft shown.
    ''' </summary>
    Private Sub bttnSoft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnSoft.Click

        bttnPro.BackColor = Color.Transparent
        bttnGen.BackColor = Color.Transparent
        bttnHrd.BackColor = Color.Transparent
        bttnSoft.BackColor = Color.White
        bttnPro.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseOverBackColor = Color.White
        bttnPro.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnSoft.FlatAppearance.MouseDownBackColor = Color.White
        bttnPro.ForeColor = Color.White
        bttnGen.ForeColor = Color.White
        bttnHrd.ForeColor = Color.White
        bttnSoft.ForeColor = Color.Black

        pangen.Visible = False
        pansoft.Visible = True
        panpro.Visible = False
        panhrd.Visible = False
    End Sub

    ''' <summary>
    ''' Same styling pattern, with bttnHrd selected and panhrd shown.
    ''' </summary>
    Private Sub bttnHrd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnHrd.Click


        bttnPro.BackColor = Color.Transparent
        bttnGen.BackColor = Color.Transparent
        bttnHrd.BackColor = Color.White
        bttnSoft.BackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseOverBackColor = Color.White
        bttnSoft.FlatAppearance.MouseOverBackColor = Color.Transparent
        bttnPro.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnGen.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnHrd.FlatAppearance.MouseDownBackColor = Color.White
        bttnSoft.FlatAppearance.MouseDownBackColor = Color.Transparent
        bttnPro.ForeColor = Color.White
        bttnGen.ForeColor = Color.White
        bttnHrd.ForeColor = Color.Black
        bttnSoft.ForeColor = Color.White

        pangen.Visible = False
        pansoft.Visible = False
        panpro.Visible = False
        panhrd.Visible = True
    End Sub
End Class
End Namespace
