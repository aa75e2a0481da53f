Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests on one UI thread with the main window as the program creates it, clicks its
''' controls, answers its message boxes and reads what the Windows stand-ins ran.
''' </summary>
Public Module Ui
    Public Const Success As String = "您已成功应用此修复！ 可能需要重新启动才能看到更改。"

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly standInLog As String = Path.GetTempFileName()
    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Environment.SetEnvironmentVariable("WINDOWS_STAND_IN_LOG", standInLog)
        ' The test command starts in stubs/run, where the C:\ folders that the fixes write land.
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("PWD")
        Dim thread As New Thread(Sub()
                                     For Each action As Action In work.GetConsumingEnumerable()
                                         action()
                                     Next
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    ''' <summary>
    ''' Opens the main window on the UI thread, runs the test on it and closes it again.
    ''' </summary>
    Public Sub WithMainForm(test As Action(Of Main_Form))
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Dim form As New Main_Form
                         Try
                             form.Show()
                             File.WriteAllText(standInLog, "")
                             test(form)
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             form.Close()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    ''' <summary>
    ''' Runs the action, answering every message box that it shows with answer, and returns the
    ''' boxes' texts.
    ''' </summary>
    Public Function Answering(answer As DialogResult, action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                           box.DialogResult = answer
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Reaches the control's page as a user does, through the side panel's links and the page's
    ''' tab.
    ''' </summary>
    Public Sub Reach(form As Main_Form, control As Control)
        While Not TypeOf control Is TabPage
            control = control.Parent
        End While
        For Each link As LinkLabel In {form.Side_Welcome, form.Side_FileExplorer, form.Side_Internet, form.Side_ModernUI, form.Side_SystemTools, form.Side_Troubleshooting, form.Side_Additional, form.Side_About}
            ClickLink(link)
            If form.TabControlFixWin.TabPages.Contains(control) Then Exit For
        Next
        form.TabControlFixWin.SelectedTab = DirectCast(control, TabPage)
    End Sub

    ''' <summary>
    ''' Reaches the button's page, clicks the button, answers its message boxes with answer and
    ''' returns their texts.
    ''' </summary>
    Public Function Click(form As Main_Form, button As Button, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Reach(form, button)
        Return Answering(answer, AddressOf button.PerformClick)
    End Function

    Public Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Pumps the UI thread's messages until the condition holds, for at most ten seconds.
    ''' </summary>
    Public Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' The lines that the Windows stand-ins wrote since the test began, once there are at least
    ''' count of them.
    ''' </summary>
    Public Function StandInLines(Optional count As Integer = 1) As String()
        WaitFor(Function() File.ReadAllLines(standInLog).Length >= count)
        Return File.ReadAllLines(standInLog)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function
End Module
