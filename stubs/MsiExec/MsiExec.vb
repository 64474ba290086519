' Stand-in for Windows' installer, which can't be had here: it uninstalls nothing, and only records
' the arguments it was given, a line a call, in the file named by MSIEXEC_LOG (msiexec.log in the
' working folder if unset).
Module MsiExec

    Sub Main(ByVal args() As String)
        IO.File.AppendAllText(If(Environment.GetEnvironmentVariable("MSIEXEC_LOG"), "msiexec.log"), String.Join(" ", args) & vbLf)
    End Sub

End Module
