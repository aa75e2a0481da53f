' Applies Windows repairs and shows how each one works, with most repairs paired with a button
' that explains it. Registry repairs write values directly and then call Balloon, while the
' file-based repairs pass batch content from batchFileProvider to
' fileHandler.WriteToFileRunAndDelete. The explanation handlers show the Description form and fill
' in its two text boxes with the symptom and the manual steps. Form closing is handed to
' eventHandler, and Dispose releases the designer components before the base form.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Management

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'Showing Battery Time Remaining --------------------------------------------------
    Private Sub BatteryRemainingTime_Click(sender As Object, e As EventArgs) Handles BatteryRemainingTime.Click
        ' Control is opened writable, and CreateSubKey returns the existing Power subkey or
        ' creates it, so the fix works whether or not Power exists; both keys are closed at End
        ' Using.
        Using control As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control", True), energykey As RegistryKey = control.CreateSubKey("Power")
            ' An Integer passed to SetValue is stored as a REG_DWORD, so &H1 is written as the
            ' DWORD 1.
            energykey.SetValue("EnergyEstimationEnabled", &H1)
            energykey.SetValue("EnergyEstimationDisabled", 0)
            energykey.SetValue("UserBatteryDischargeEstimator", 0)
        End Using
        ' Balloon is reached only if all three writes succeed, because an exception from any
        ' SetValue leaves the method before this line.
        Balloon()
    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        ' The form is shown first, and the texts are then set on that same default instance, so
        ' they change while it is visible.
        Description.Show()
        Description.DescriptionText.Text = "如果您使用的是 Windows 11 笔记本电脑，并且想知道通过备用电池可以继续使用计算机多长时间，在必须充电之前，您可以使用 FixWin 并使 Windows 10 显示剩余电池时间"
        Description.CauseText.Text = "1. 导航至：““HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Power””" + Environment.NewLine + Environment.NewLine + "2. 设置值：EnergyEstimationEnabled 为 1，EnergyEstimationDisabled 为 0，UserBatteryDischargeEstimator 为 0。"
    End Sub

    'Thumbnail not loading or working -----------------------------------------------
    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        Description.Show()
        Description.DescriptionText.Text = "有时，由于加载大量图像和随机问题，缩略图缓存会损坏。 这可能会导致缩略图加载不当或根本无法加载"
        Description.CauseText.Text = "运行以下批处理命令：" + Environment.NewLine +
                                     "DEL /F /S /Q /A %LocalAppData%\Microsoft\Windows\Explorer\thumbcache_*.db"
    End Sub

    Private Sub ResetThumbnailCache_Click(sender As Object, e As EventArgs) Handles ResetThumbnailCache.Click
        ' The batch text comes from the provider, so the command shown by Button80 and the one
        ' actually run live in separate places and must be kept matching.
        fileHandler.WriteToFileRunAndDelete(batchFileProvider.GetThumbnailClearFile())
    End Sub

    '----------------------------------BEGINING DLL: Re-register all DLL Files ------------------------------
    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        Description.Show()
        Description.DescriptionText.Text = "如果某些程序出现 DLL 文件损坏等错误并且无法打开应用程序，重新注册系统 DLL 文件会有所帮助。"
        Description.CauseText.Text = "运行以下批处理命令：" + Environment.NewLine +
                                     "for %%f in (*.dll) do regsvr32 /s %%f"
    End Sub

    Private Sub ReRegisterAllDLLFiles_Click(sender As Object, e As EventArgs) Handles ReRegisterAllDLLFiles.Click
        fileHandler.WriteToFileRunAndDelete(batchFileProvider.GetResetDllFile())
    End Sub


    '-------------------------------Rebuild tokens.dat-------------------------------
    Private Sub IssuesWithWindowsActivation_Click(sender As Object, e As EventArgs) Handles IssuesWithWindowsActivation.Click
        ' No registry change happens here; the whole repair is the batch content from
        ' GetRebuildTokensFile.
        fileHandler.WriteToFileRunAndDelete(batchFileProvider.GetRebuildTokensFile())
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        Description.Show()
        Description.DescriptionText.Text = "有时，Tokens.dat 文件可能会损坏，从而导致 Windows 激活可能无法成功进行。"
        Description.CauseText.Text = "删除 tokens.dat 和 tokens.bar 文件。 然后运行以下批处理命令：" + Environment.NewLine +
                                     "cscript.exe %windir%\system32\slmgr.vbs /rilc"
    End Sub

    Private Sub Main_Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing work is left to eventHandler, so nothing here cancels or inspects the close.
        eventHandler.FixWinClosing()
    End Sub
    Private Sub WindowsSavingJPGsDownloadedAsJFIFs_Click(sender As Object, e As EventArgs) Handles WindowsSavingJPGsDownloadedAsJFIFs.Click
        ' Passing True opens the key writable; a String passed to SetValue is stored as REG_SZ.
        Using jpeg As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("MIME\Database\Content Type\image/jpeg", True)
            jpeg.SetValue("Extension", ".jpg")
        End Using
        Balloon()
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您发现 Windows 将 JPG 或 JPEG 文件另存为 JFIF 文件，这是因为文件关联不正确。"
        Description.CauseText.Text = "在以下注册表位置：" + Environment.NewLine + Environment.NewLine +
                                     "HKEY_CLASSES_ROOT\MIME\Database\Content Type\image/jpeg" + Environment.NewLine + Environment.NewLine +
                                     "将““Extension””键值设置为““.jpg””。"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components holds designer-created parts and is released only on an explicit dispose,
            ' not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
