Imports System.Management

''' <summary>
''' The display modes that WMI's CIM_VideoControllerResolution lists.
''' </summary>
Public Class SupportedScreenSizes
    ''' <summary>
    ''' Returns each mode as "width x height", once, ordered as GetMaximumResolution orders them,
    ''' so the last is the largest. An empty computerName means this machine.
    ''' </summary>
    Public Function GetSizesAsStrings(computerName As String) As String()
        If String.IsNullOrEmpty(computerName) Then computerName = "."
        Dim [class] As String = "CIM_VideoControllerResolution"
        Using searcher As New ManagementObjectSearcher("select * from " & [class])
            searcher.Scope = New ManagementScope(New ManagementPath("\\" & computerName & "\root\cimv2:" & [class]))
            Return (From vidSetting In searcher.Get().Cast(Of ManagementBaseObject)()
                    Order By vidSetting("HorizontalResolution"), vidSetting("VerticalResolution"), vidSetting("NumberOfColors")
                    Select $"{vidSetting("HorizontalResolution")} x {vidSetting("VerticalResolution")}").Distinct().ToArray()
        End Using
    End Function
End Class
