Imports System.Management

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "GPU"
    ''' <summary>
    ''' Values are not sequential; keep each one as written rather than renumbering.
    ''' </summary>
    Enum DeviceCap
        DRIVERVERSION = &H0
        TECHNOLOGY = &H2
        HORZSIZE = &H4
        VERTSIZE = &H6
        HORZRES = &H8
        VERTRES = &HA
        BITSPIXEL = &HC
        PLANES = &HE
        NUMBRUSHES = &H10
        NUMPENS = &H12
        NUMMARKERS = &H14
        NUMFONTS = &H16
        NUMCOLORS = &H18
        PDEVICESIZE = &H1A
        CURVECAPS = &H1C
        LINECAPS = &H1E
        POLYGONALCAPS = &H20
        TEXTCAPS = &H22
        CLIPCAPS = &H24
        RASTERCAPS = &H26
        ASPECTX = &H28
        ASPECTY = &H2A
        ASPECTXY = &H2C
        SHADEBLENDCAPS = &H2D
        LOGPIXELSX = 88    ' Logical pixels/inch in X
        LOGPIXELSY = 90    ' Logical pixels/inch in Y
        SIZEPALETTE = 104  ' Number of entries in physical palette
        NUMRESERVED = 106  ' Number of reserved entries in palette
        COLORRES = 108     ' Actual color resolution
        PHYSICALWIDTH = 110	' Physical Width in device units
        PHYSICALHEIGHT = 111  ' Physical Height in device units
        PHYSICALOFFSETX = 112  ' Physical Printable Area x margin
        PHYSICALOFFSETY = 113  ' Physical Printable Area y margin
        SCALINGFACTORX = 114	' Scaling factor x
        SCALINGFACTORY = 115	' Scaling factor y
        VREFRESH = 116	' Current vertical refresh rate of the display device (for displays only) in Hz
        DESKTOPVERTRES = 117	' Vertical height of entire desktop in pixels
        DESKTOPHORZRES = 118	' Horizontal width of entire desktop in pixels
        BLTALIGNMENT = 119		  ' Preferred blt alignment
    End Enum
#End Region

End Class

Public Class EvaluationKind

    Public Function GetWmiValue(wmiClass As String, propertyName As String) As String
        Dim value As String = String.Empty
        Try
            ' wmiClass is used as the WMI class name in the query, and every property of each
            ' instance is fetched.
            Using searcher As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM " & wmiClass), results As ManagementObjectCollection = searcher.Get()
                For Each obj As ManagementObject In results
                    Using obj
                        value = Convert.ToString(obj.GetPropertyValue(propertyName))
                        ' Stops at the first instance with a non-empty value, so with several adapters
                        ' only the first one listed is reported; empty values keep the loop going.
                        If Not String.IsNullOrEmpty(value) Then Exit For
                    End Using
                Next
            End Using
        Catch ex As ManagementException
            ' Only WMI errors are caught here; the message is shown and an empty string is
            ' returned.
            MessageBox.Show(ex.Message)
        End Try
        Return value
    End Function
End Class
