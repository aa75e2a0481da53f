Imports System.ComponentModel

''' <summary>
''' Reads the Evaluation page's hardware details from WMI in the background, then raises
''' OperationCompleted on the thread that called GetHardwareInfo.
''' </summary>
Public Class ComputerHardwareInfo
    ''' <summary>
    ''' Raised from RunWorkerCompleted, which BackgroundWorker posts to the caller's synchronization
    ''' context, so a UI-thread caller's handlers can touch controls directly.
    ''' </summary>
    Public Event OperationCompleted(sender As Object, e As OperationCompletedEventArgs)

    ''' <summary>
    ''' A single shared worker: calling GetHardwareInfo again while a run is still busy makes
    ''' RunWorkerAsync throw InvalidOperationException.
    ''' </summary>
    Private WithEvents worker As New BackgroundWorker

    Public Sub GetHardwareInfo()
        worker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. Each property is filled by its own GetWmiValue call with a WMI
    ''' class and property name, one after another.
    ''' </summary>
    Private Sub worker_DoWork(sender As Object, e As DoWorkEventArgs) Handles worker.DoWork
        Dim wmi As New EvaluationKind
        e.Result = New OperationCompletedEventArgs With {
            .ProcessorName = wmi.GetWmiValue("Win32_Processor", "Name"),
            .ProcessorCores = wmi.GetWmiValue("Win32_Processor", "NumberOfCores"),
            .ProcessorCurrentClockSpeed = wmi.GetWmiValue("Win32_Processor", "CurrentClockSpeed"),
            .ProcessorMaxClockSpeed = wmi.GetWmiValue("Win32_Processor", "MaxClockSpeed"),
            .ProcessorThread = wmi.GetWmiValue("Win32_Processor", "ThreadCount"),
            .ProcessorLogicalProcessors = wmi.GetWmiValue("Win32_Processor", "NumberOfLogicalProcessors"),
            .SpeedOfRAM = wmi.GetWmiValue("Win32_PhysicalMemory", "Speed"),
            .MaxRefreshRate = wmi.GetWmiValue("Win32_VideoController", "MaxRefreshRate"),
            .MonitorType = wmi.GetWmiValue("Win32_DesktopMonitor", "Caption"),
            .GraphicsCard = wmi.GetWmiValue("Win32_DisplayControllerConfiguration", "Caption")}
    End Sub

    Private Sub worker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles worker.RunWorkerCompleted
        ' If DoWork threw, reading e.Result raises that error wrapped in
        ' TargetInvocationException, so OperationCompleted is not raised.
        RaiseEvent OperationCompleted(Me, DirectCast(e.Result, OperationCompletedEventArgs))
    End Sub

    ''' <summary>
    ''' Every value, even counts and clock speeds, is held as a String, so callers parse or format
    ''' it themselves.
    ''' </summary>
    Public Class OperationCompletedEventArgs
        Inherits EventArgs

        Public Property ProcessorName As String
        Public Property ProcessorCores As String
        Public Property ProcessorCurrentClockSpeed As String
        Public Property ProcessorMaxClockSpeed As String
        Public Property ProcessorThread As String
        Public Property ProcessorLogicalProcessors As String
        Public Property SpeedOfRAM As String
        Public Property MaxRefreshRate As String
        Public Property MonitorType As String
        Public Property GraphicsCard As String
    End Class
End Class
