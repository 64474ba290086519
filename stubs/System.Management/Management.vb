' Stand-in for the framework's System.Management (WMI), which Mono leaves unimplemented. It holds
' only the members the program calls, and answers each query from a repository on disk: the folder
' named by the environment variable WMI_REPOSITORY holds a folder per namespace (root/CIMV2) and a
' text file per class (Win32_Processor.txt), with instances separated by a blank line and one
' Property=Value a line. A value written {n,n,...} is a Byte array; any other value is a String.
Imports System.IO

Namespace System.Management

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal text As String)
            For Each line As String In text.Split(ControlChars.Lf)
                Dim at As Integer = line.IndexOf("="c)
                If at > 0 Then
                    Dim value As String = line.Substring(at + 1).TrimEnd(ControlChars.Cr)
                    properties(line.Substring(0, at).Trim()) = If(value.StartsWith("{") AndAlso value.EndsWith("}"), Array.ConvertAll(value.Trim("{"c, "}"c).Split(","c), Function(n) Byte.Parse(n.Trim())), CObj(value))
                End If
            Next
        End Sub

        ' A property that the instance does not have reads as Nothing.
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property

        Public Function GetPropertyValue(ByVal propertyName As String) As Object
            Return Item(propertyName)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal instances As IList(Of ManagementObject))
            MyBase.New(instances)
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly scope, query As String

        Public Sub New(ByVal queryString As String)
            Me.New("root\CIMV2", queryString)
        End Sub

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            Me.scope = scope
            query = queryString
        End Sub

        ' The query is always SELECT * FROM <Class>.
        Public Function [Get]() As ManagementObjectCollection
            Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("WMI_REPOSITORY"), scope.Replace("\"c, "/"c))
            If Not Directory.Exists(folder) Then Throw New ManagementException("Invalid namespace")
            Dim file As String = Path.Combine(folder, query.Trim().Split(" "c).Last() & ".txt")
            If Not IO.File.Exists(file) Then Throw New ManagementException("Invalid class")
            Dim instances As New List(Of ManagementObject)
            For Each block As String In Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(file), "\r?\n\s*\r?\n")
                If block.Trim() <> "" Then instances.Add(New ManagementObject(block))
            Next
            Return New ManagementObjectCollection(instances)
        End Function
    End Class

    Public NotInheritable Class ManagementDateTimeConverter
        Private Sub New()
        End Sub

        ' A DMTF datetime is yyyymmddHHMMSS.mmmmmmsUUU, UUU being the offset from UTC in minutes.
        Public Shared Function ToDateTime(ByVal dmtfDate As String) As Date
            Dim written As Date = Date.ParseExact(dmtfDate.Substring(0, 14), "yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
            written = written.AddTicks(CLng(dmtfDate.Substring(15, 6)) * 10)
            Dim offset As Integer = CInt(dmtfDate.Substring(22, 3)) * If(dmtfDate(21) = "-"c, -1, 1)
            Return Date.SpecifyKind(written.AddMinutes(-offset), DateTimeKind.Utc).ToLocalTime()
        End Function
    End Class

End Namespace
