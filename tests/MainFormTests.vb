Imports System.Text.RegularExpressions

''' <summary>
''' Tests the main window's starting state, side-panel navigation, machine details and how closing
''' it affects other windows.
''' </summary>
Public Class MainFormTests
    <Fact>
    Public Sub StartOpensTheWelcomePageWithThisMachinesDetails()
        ' Seeded before the form opens, so the welcome page has this processor name to show.
        Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").SetValue("ProcessorNameString", "Test Processor 3000")
        WithMainForm(Sub(form)
                         Assert.Equal({"Welcome"}, form.TabControlFixWin.TabPages.Cast(Of TabPage).Select(Function(page) page.Name))
                         Assert.Equal("Test Processor 3000", form.processor.Text)
                         Assert.Equal(If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"), form.bit1.Text)
                         ' The RAM text reads as megabytes, then gigabytes, e.g. 8192 MB/8 GB.
                         Assert.Matches("^\d+ MB/\d+ GB$", form.ram.Text)
                         Assert.Equal(Environment.UserName, form.username.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub SidePanelLinksShowTheirPagesAndTurnBold()
        WithMainForm(Sub(form)
                         Dim links = {form.Side_Welcome, form.Side_FileExplorer, form.Side_Internet, form.Side_ModernUI, form.Side_SystemTools, form.Side_Troubleshooting, form.Side_Additional, form.Side_About}
                         ' Parallel to links; some links show two tabs, whose names the join puts
                         ' into one string, e.g. Windows11 WindowsStore.
                         Dim pages = {"Welcome", "FileExplorer", "InternetConnectivity", "Windows11 WindowsStore", "SystemTools Evaluation", "Troubleshooting", "Additional QuickFixes", "About"}
                         For Each clicked In links
                             Dim i As Integer = Array.IndexOf(links, clicked)
                             ClickLink(clicked)
                             Assert.Equal(pages(i), String.Join(" ", form.TabControlFixWin.TabPages.Cast(Of TabPage).Select(Function(page) page.Name)))
                             ' Only the clicked link, the one at index i, may be bold.
                             Assert.Equal(links.Select(Function(link, j) i = j), links.Select(Function(link) link.Font.Bold))
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub EvaluationPageShowsWhatTheMachineReports()
        Dim cpuinfo As String = File.ReadAllText("/proc/cpuinfo")
        ' Captures the value after the colon on the first line starting with name, so cpu cores :
        ' 4 gives 4.
        Dim field = Function(name As String) Regex.Match(cpuinfo, "^" & name & "\s*: (.*)$", RegexOptions.Multiline).Groups(1).Value
        WithMainForm(Sub(form)
                         ' The evaluation page fills in later, so this waits up to ten seconds for
                         ' the processor name.
                         Assert.True(WaitFor(Function() form.processor_name.Text <> ""))
                         Assert.Equal(field("model name"), form.processor_name.Text)
                         Assert.Equal(field("cpu cores"), form.processor_cores.Text)
                         ' E.g. a cpu MHz of 2893.204 rounds to 2893, then 2.893 rounds to 2.9,
                         ' giving 2.9 Ghz.
                         Assert.Equal(Math.Round(Math.Round(Double.Parse(field("cpu MHz"), Globalization.CultureInfo.InvariantCulture)) / 1000, 1) & " Ghz", form.processor_Currentclockspeed.Text)
                         Dim screen = Windows.Forms.Screen.PrimaryScreen.Bounds
                         Assert.Equal(screen.Width & " x " & screen.Height, form.display_resolution.Text)
                     End Sub)
        ' Read outside any form: the L2 cache query must return no text here.
        Assert.Equal("", New EvaluationKind().GetWmiValue("Win32_Processor", "L2CacheSize"))
    End Sub

    <Fact>
    Public Sub AboutPageShowsVersionTextAndChangelog()
        WithMainForm(Sub(form)
                         ClickLink(form.Side_About)
                         Assert.Equal("FixWin 11.1.0.0", form.VersionAbout.Text)
                         Assert.Contains("一键修复", form.RichTextBox1.Text)
                         ClickLink(form.Changelog)
                         ' The changelog opens in a WhatNew window whose text starts with the
                         ' version.
                         Assert.StartsWith("11.1", OpenForm(Of WhatNew)().ChangelogText.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesTheWindowsItOpened()
        WithMainForm(Sub(form)
                         Click(form, form.Button2)
                         Reach(form, form.Changelog)
                         ClickLink(form.Changelog)
                         ' The three are the main form, the Description window and the WhatNew
                         ' window.
                         Assert.Equal(3, Application.OpenForms.Count)
                         form.Close()
                         ' Closing the main form must also close both windows it opened.
                         Assert.Equal(0, Application.OpenForms.Count)
                     End Sub)
    End Sub
End Class
