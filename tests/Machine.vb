Imports System.IO

''' <summary>
''' Writes the WMI repository that the stand-in reads, and answers the message boxes the code opens.
''' </summary>
Module Machine

    ''' <summary>A fresh, empty repository with both namespaces; WMI_REPOSITORY points at it.</summary>
    Function NewRepository() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "root", "CIMV2"))
        Directory.CreateDirectory(Path.Combine(folder, "root", "WMI"))
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", folder)
        Return folder
    End Function

    ''' <summary>Writes a class of root\CIMV2 (root\WMI for MSStorageDriver_ classes).</summary>
    Sub WriteClass(ByVal className As String, ByVal ParamArray instances() As String)
        Dim space As String = If(className.StartsWith("MSStorageDriver_"), "WMI", "CIMV2")
        File.WriteAllText(Path.Combine(Environment.GetEnvironmentVariable("WMI_REPOSITORY"), "root", space, className & ".txt"), String.Join(vbLf & vbLf, instances))
    End Sub

    ''' <summary>
    ''' Runs the action, answering each message box it opens with the given result; returns the
    ''' texts of the boxes shown.
    ''' </summary>
    Function MessagesShown(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If box.GetType().Name = "MessageBoxForm" Then
                                            texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)))
                                            box.DialogResult = answer
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

End Module
