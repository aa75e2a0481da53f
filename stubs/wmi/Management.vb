' Stand-in for System.Management (WMI), which Linux lacks: Mono's own throws
' NotImplementedException. Built under the same name, version and public key, and loaded from a
' GAC folder under stubs/ through MONO_GAC_PREFIX. It holds only the members that the program
' calls, and answers the WMI classes that the program queries from what Linux shows:
' Win32_Processor from /proc/cpuinfo (MaxClockSpeed from /sys where it is given), and
' CIM_VideoControllerResolution from the X screen. Any other class has no instances, and a
' property that an instance does not hold is Nothing.
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

Namespace System.Management
    Public Class ManagementPath
        ''' <summary>
        ''' This stub ignores the path, so every query reads the local machine even when a remote
        ''' computer name is given, unlike System.Management, which targets the named machine.
        ''' </summary>
        Public Sub New(path As String)
        End Sub
    End Class

    Public Class ManagementScope
        Public Sub New(path As ManagementPath)
        End Sub
    End Class

    Public Class ManagementException
        Inherits SystemException
    End Class

    Public Class ManagementBaseObject
        Implements IDisposable

        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return GetPropertyValue(propertyName)
            End Get
        End Property

        ''' <summary>
        ''' Where System.Management throws ManagementException for an unknown property name, this
        ''' lookup returns Nothing instead.
        ''' </summary>
        Public Function GetPropertyValue(propertyName As String) As Object
            Dim value As Object = Nothing
            Properties.TryGetValue(propertyName, value)
            Return value
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly objects As List(Of ManagementObject)

        Friend Sub New(objects As List(Of ManagementObject))
            Me.objects = objects
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(objects)
        End Function

        Private Function GetObjectEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public NotInheritable Class ManagementObjectEnumerator
            Implements IEnumerator, IDisposable

            Private ReadOnly objects As List(Of ManagementObject)
            Private index As Integer = -1

            Friend Sub New(objects As List(Of ManagementObject))
                Me.objects = objects
            End Sub

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return objects(index)
                End Get
            End Property

            Private ReadOnly Property CurrentObject As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                index += 1
                Return index < objects.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                index = -1
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly className As String

        ''' <summary>
        ''' Takes a "SELECT * FROM class" query; the class is the word after FROM.
        ''' </summary>
        Public Sub New(queryString As String)
            ' Unlike real WQL, this stub honours no WHERE clause or property list; a query with no
            ' FROM gives index -1 + 1 = 0, so its first word is taken as the class.
            Dim words As String() = queryString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            className = words(Array.FindIndex(words, Function(word) word.Equals("from", StringComparison.OrdinalIgnoreCase)) + 1)
        End Sub

        Public Property Scope As ManagementScope

        Public Function [Get]() As ManagementObjectCollection
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    Return New ManagementObjectCollection(Processors())
                Case "cim_videocontrollerresolution"
                    Return New ManagementObjectCollection(ScreenResolutions())
                Case Else
                    Return New ManagementObjectCollection(New List(Of ManagementObject))
            End Select
        End Function

        ''' <summary>
        ''' One instance for each physical processor of /proc/cpuinfo, whose blocks are its
        ''' logical processors.
        ''' </summary>
        Private Shared Function Processors() As List(Of ManagementObject)
            Dim blocks As New List(Of Dictionary(Of String, String))
            Dim block As Dictionary(Of String, String) = Nothing
            For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                Dim colon As Integer = line.IndexOf(":"c)
                If colon < 0 Then
                    block = Nothing
                    Continue For
                End If
                If block Is Nothing Then
                    block = New Dictionary(Of String, String)
                    blocks.Add(block)
                End If
                block(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            Dim result As New List(Of ManagementObject)
            For Each package In blocks.GroupBy(Function(b) Field(b, "physical id"))
                Dim first As Dictionary(Of String, String) = package.First()
                Dim processor As New ManagementObject
                processor.Properties("Name") = Field(first, "model name")
                If first.ContainsKey("cpu cores") Then processor.Properties("NumberOfCores") = CUInt(first("cpu cores"))
                If first.ContainsKey("cpu MHz") Then processor.Properties("CurrentClockSpeed") = CUInt(Math.Round(Double.Parse(first("cpu MHz"), Globalization.CultureInfo.InvariantCulture)))
                Dim maxFrequency As String = "/sys/devices/system/cpu/cpu" & Field(first, "processor") & "/cpufreq/cpuinfo_max_freq"
                If File.Exists(maxFrequency) Then processor.Properties("MaxClockSpeed") = CUInt(CLng(File.ReadAllText(maxFrequency).Trim()) \ 1000)
                processor.Properties("ThreadCount") = CUInt(package.Count())
                processor.Properties("NumberOfLogicalProcessors") = CUInt(package.Count())
                result.Add(processor)
            Next
            Return result
        End Function

        Private Shared Function Field(block As Dictionary(Of String, String), name As String) As String
            Dim value As String = Nothing
            block.TryGetValue(name, value)
            Return value
        End Function

        ''' <summary>
        ''' The X screen's present mode, the only one that it shows.
        ''' </summary>
        Private Shared Function ScreenResolutions() As List(Of ManagementObject)
            Dim screen As Screen = System.Windows.Forms.Screen.PrimaryScreen
            Dim resolution As New ManagementObject
            resolution.Properties("HorizontalResolution") = CUInt(screen.Bounds.Width)
            resolution.Properties("VerticalResolution") = CUInt(screen.Bounds.Height)
            resolution.Properties("NumberOfColors") = CULng(2 ^ screen.BitsPerPixel)
            Return New List(Of ManagementObject) From {resolution}
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
