''' <summary>
''' The program's title and version, opened by both main windows.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub bttnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnOK.Click
        Close()
    End Sub
End Class
