' Stand-in for WMI (System.Management), which is a Windows service and can't be had under Mono.
' The instances of a WMI class are read from the text file named by the environment variable
' WMI_DATA: one [ClassName] section per instance, with Name=Value lines under it.

Public Class ManagementObjectSearcher

    Private ReadOnly className As String

    Public Sub New(queryString As String)
        Dim words() As String = queryString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        className = words(Array.FindIndex(words, Function(w) w.Equals("from", StringComparison.OrdinalIgnoreCase)) + 1)
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        Dim result As New ManagementObjectCollection()
        Dim current As ManagementObject = Nothing
        For Each line As String In IO.File.ReadAllLines(Environment.GetEnvironmentVariable("WMI_DATA"))
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                current = Nothing
                If line.Substring(1, line.Length - 2).Equals(className, StringComparison.OrdinalIgnoreCase) Then
                    current = New ManagementObject()
                    result.Add(current)
                End If
            ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                Dim pair() As String = line.Split(New Char() {"="c}, 2)
                current.Properties(pair(0).Trim()) = pair(1).Trim()
            End If
        Next
        Return result
    End Function
End Class

Public Class ManagementObjectCollection
    Inherits List(Of ManagementObject)
End Class

Public Class ManagementObject

    Friend ReadOnly Properties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>The property's value, or Nothing where the instance lacks it.</summary>
    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Dim value As String = Nothing
            Properties.TryGetValue(propertyName, value)
            Return value
        End Get
    End Property
End Class
