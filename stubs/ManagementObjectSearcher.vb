' A stand-in for WMI, which only Windows has (Mono's System.Management throws
' NotImplementedException). It answers "SELECT * FROM <Class>" with the rows of <Class>.csv in the
' current folder, whose first line names the properties; an empty field reads as Nothing, as WMI
' gives for a property that an object does not report.
Public Class ManagementObjectSearcher
    Private ReadOnly className As String

    Public Sub New(queryString As String)
        className = queryString.Substring(queryString.LastIndexOf(" ") + 1)
    End Sub

    Public Function [Get]() As List(Of ManagementObject)
        Dim lines = IO.File.ReadAllLines(className & ".csv")
        Dim names = lines(0).Split(","c)
        Dim rows As New List(Of ManagementObject)
        For Each line In lines.Skip(1)
            rows.Add(New ManagementObject(names, line.Split(","c)))
        Next
        Return rows
    End Function
End Class

Public Class ManagementObject
    Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Friend Sub New(names As String(), fields As String())
        For i = 0 To names.Length - 1
            properties(names(i)) = If(fields(i) = "", Nothing, fields(i))
        Next
    End Sub

    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Return properties(propertyName)
        End Get
    End Property
End Class
