''' <summary>
''' Checks fixes that edit the registry by seeding or clearing values, clicking the fix and then
''' reading the keys. Most reads happen after WithMainForm returns, once the form has closed. Each
''' success assertion requires exactly one message box per click, carrying the success text.
''' </summary>
Public Class RegistryFixTests
    <Fact>
    Public Sub TaskManagerHasBeenDeletesDisableTaskMgr()
        Const policy As String = "Software\Microsoft\Windows\CurrentVersion\Policies\System"
        ' Seeded to 1 so that the fix's deletion can be observed.
        Registry.CurrentUser.CreateSubKey(policy).SetValue("DisableTaskMgr", 1)
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.TaskManagerHasBeen)))
        Assert.Null(Registry.CurrentUser.OpenSubKey(policy).GetValue("DisableTaskMgr"))
    End Sub

    <Fact>
    Public Sub OptimizeIEWritesBothConnectionLimits()
        Const settings As String = "Software\Microsoft\Windows\CurrentVersion\Internet Settings"
        ' False means no error when the value is already absent; the fix must then create it.
        Registry.CurrentUser.CreateSubKey(settings).DeleteValue("MaxConnectionsPerServer", False)
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.OptimizeIE)))
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(settings)
        Assert.Equal(10, key.GetValue("MaxConnectionsPer1_0Server"))
        ' Both limits must read 10.
        Assert.Equal(10, key.GetValue("MaxConnectionsPerServer"))
    End Sub

    <Fact>
    Public Sub ExplorerDoesNTStartWithoutWinlogonShowsSuccessAndWritesNothing()
        Const winlogon As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"
        ' The whole Winlogon key is removed, without error if absent; the fix must still report
        ' success and must not recreate the key.
        Registry.LocalMachine.DeleteSubKeyTree(winlogon, False)
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.ExplorerDoesNTStart)))
        Assert.Null(Registry.LocalMachine.OpenSubKey(winlogon))
    End Sub

    <Fact>
    Public Sub BatteryRemainingTimeSwitchesTheEstimateOn()
        ' Seeded as disabled so that the switch back to 0 can be observed.
        Registry.LocalMachine.CreateSubKey("SYSTEM\CurrentControlSet\Control\Power").SetValue("EnergyEstimationDisabled", 1)
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.BatteryRemainingTime)))
        Dim power As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Power")
        ' Values are read in this name order, so the expected 1 belongs to
        ' EnergyEstimationEnabled.
        Assert.Equal({1, 0, 0}, {"EnergyEstimationEnabled", "EnergyEstimationDisabled", "UserBatteryDischargeEstimator"}.Select(Function(name) power.GetValue(name)))
    End Sub

    <Fact>
    Public Sub WindowsUpdateSpecialErrorWritesUxValuesThenRenamesSoftwareDistribution()
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.WindowsUpdateSpecialError))
                         ' These are the same stop, rename and start lines as the
                         ' SoftwareDistribution reset, in the same order.
                         Assert.Equal({"net stop wuauserv", "cmd.exe /c cmd.exe /c ren C:\Windows\SoftwareDistribution SoftwareDistribution.bck", "net start wuauserv"}, StandInLines(3))
                     End Sub)
        Dim ux As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\WindowsUpdate\UX")
        Assert.Equal(0, ux.GetValue("IsConvergedUpdateStackEnabled"))
        Assert.Equal(0, ux.OpenSubKey("Settings").GetValue("UxOption"))
    End Sub

    <Fact>
    Public Sub OneDriveRevertDeletesTheValueThatDisableWrote()
        Const policy As String = "SOFTWARE\Policies\Microsoft\Windows\OneDrive"
        ' Start with no value so that only the disable click can create it.
        Registry.LocalMachine.CreateSubKey(policy).DeleteValue("DisableFileSync", False)
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.DisableOnedrive))
                         Assert.Equal(1, Registry.LocalMachine.OpenSubKey(policy).GetValue("DisableFileSync"))
                         ' Revert must also show the success box; its effect is checked after the
                         ' form closes.
                         Assert.Equal({Success}, Click(form, form.Revert))
                     End Sub)
        Assert.Null(Registry.LocalMachine.OpenSubKey(policy).GetValue("DisableFileSync"))
    End Sub

    <Fact>
    Public Sub MultipleEntriesFix2UnpinsTheCloudFolder()
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.MultipleEntriesFix2)))
        ' The fix must leave this CLSID's value at 0.
        Assert.Equal(0, Registry.ClassesRoot.OpenSubKey("CLSID\{018D5C66-4533-4307-9B53-224DE2ED1FE6}").GetValue("System.IsPinnedToNameSpaceTree"))
    End Sub

    <Fact>
    Public Sub JfifFixSetsJpgAndOnlyTheFixShowsSuccess()
        Const jpeg As String = "MIME\Database\Content Type\image/jpeg"
        ' Seeded with the value that the fix replaces.
        Registry.ClassesRoot.CreateSubKey(jpeg).SetValue("Extension", ".jfif")
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.WindowsSavingJPGsDownloadedAsJFIFs))
                         ' Button83 shows no message box, so only the fix itself reports success.
                         Assert.Empty(Click(form, form.Button83))
                     End Sub)
        Assert.Equal(".jpg", Registry.ClassesRoot.OpenSubKey(jpeg).GetValue("Extension"))
    End Sub
End Class
