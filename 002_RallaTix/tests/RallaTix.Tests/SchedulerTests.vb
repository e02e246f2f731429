Imports System.IO
Imports System.Reflection

''' <summary>
''' One main form for the scheduler tests, with the task files kept in a temporary folder
''' (RALLATIX_TASKS_DIR).
''' </summary>
Public Class SchedulerForm
    Implements IDisposable

    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "rallatix-tasks-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _oldDir As String = Environment.GetEnvironmentVariable("RALLATIX_TASKS_DIR")
    Public ReadOnly Form As RallaTix.VELVEREN

    Public Sub New()
        Environment.SetEnvironmentVariable("RALLATIX_TASKS_DIR", Dir)
        ' A fresh start of the program: the options are not yet loaded.
        RallaTix.FirstOptionsCheck = True
        Form = OpenMainForm()
        Form.Panel_Main_Scheduler.Visible = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Environment.SetEnvironmentVariable("RALLATIX_TASKS_DIR", _oldDir)
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
    End Sub
End Class

''' <summary>The scheduler tab's buttons; each test starts with no task and nothing chosen.</summary>
Public Class SchedulerTests
    Implements IClassFixture(Of SchedulerForm)

    Private ReadOnly _form As RallaTix.VELVEREN
    Private ReadOnly TaskFile As String

    Public Sub New(fixture As SchedulerForm)
        _form = fixture.Form
        TaskFile = Path.Combine(fixture.Dir, "RallaTix.xml")
        File.Delete(TaskFile)
        _form.Button_Scheduler_Clear.PerformClick()
        _form.GetScheduleTask()
    End Sub

    ''' <summary>Clicks the button and closes the message box it shows; returns the box's text.</summary>
    Private Function ClickAndAnswer(button As Button) As String
        Dim shown As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                    shown = CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Stop()
        Return shown
    End Function

    Private Sub ChooseTwoDaysAt3PMSilentSystem()
        With _form
            .RB_2Day.Checked = True
            .ComboBox1.Text = "3"
            .RB_PM.Checked = True
            .RB_SYSTEM.Checked = True
            .RB_ASAPTRUE.Checked = True
            .RB_TaskTrue.Checked = True
            .RB_SilentMode.Checked = True
        End With
    End Sub

    <Fact>
    Public Sub SavedCustomScheduleIsReadBack()
        ChooseTwoDaysAt3PMSilentSystem()
        Assert.Equal(_form.Translate("Msg_ScheduleCreateSuccessfully"), ClickAndAnswer(_form.Button_Scheduler_SaveCustom))
        Assert.Contains("<Arguments>/silent</Arguments>", File.ReadAllText(TaskFile))

        _form.Button_Scheduler_Clear.PerformClick()
        Assert.False(_form.RB_2Day.Checked)
        _form.GetScheduleTask()
        With _form
            Assert.True(.RB_2Day.Checked AndAlso .RB_PM.Checked AndAlso .RB_SYSTEM.Checked AndAlso .RB_ASAPTRUE.Checked AndAlso .RB_TaskTrue.Checked AndAlso .RB_SilentMode.Checked)
            Assert.Equal("3", .ComboBox1.Text)
            Assert.DoesNotContain("N/A", .LblNextRun.Text)
        End With
    End Sub

    <Fact>
    Public Sub DisabledTaskReadsBackItsOwnHour()
        ChooseTwoDaysAt3PMSilentSystem()
        _form.RB_TaskFalse.Checked = True
        ClickAndAnswer(_form.Button_Scheduler_SaveCustom)
        _form.Button_Scheduler_Clear.PerformClick()
        _form.GetScheduleTask()
        Assert.True(_form.RB_PM.Checked AndAlso _form.RB_TaskFalse.Checked)
        Assert.Equal("3", _form.ComboBox1.Text)
        Assert.EndsWith("N/A", _form.LblNextRun.Text)
    End Sub

    <Fact>
    Public Sub SaveWithAGroupUnchosenIsRefused()
        ChooseTwoDaysAt3PMSilentSystem()
        _form.RB_SilentMode.Checked = False
        Assert.Equal(_form.Translate("Msg_PleaseVerifyAll6Radio"), ClickAndAnswer(_form.Button_Scheduler_SaveCustom))
        Assert.False(File.Exists(TaskFile))
    End Sub

    <Fact>
    Public Sub SaveWithNoHourIsRefused()
        ChooseTwoDaysAt3PMSilentSystem()
        _form.ComboBox1.SelectedIndex = -1
        Assert.Equal(_form.Translate("Msg_SelectAnHour"), ClickAndAnswer(_form.Button_Scheduler_SaveCustom))
        Assert.False(File.Exists(TaskFile))
    End Sub

    <Fact>
    Public Sub SuggestedScheduleRunsWeeklyAtNoon()
        ClickAndAnswer(_form.Button_SaveSuggestedSchedule)
        Assert.Equal("At 12:00 PM every 7 days", New Microsoft.Win32.TaskScheduler.TaskService().GetTask("RallaTix").Definition.Triggers.ToString)
    End Sub

    <Fact>
    Public Sub TabReadsTheTaskWhenTheLibraryIsInstalledForAllUsers()
        Dim systemRoot As String = Path.Combine(Path.GetTempPath(), "rallatix-systemroot-" & Guid.NewGuid().ToString("N"))
        Dim gac As String = Path.Combine(systemRoot, "Microsoft.NET", "assembly", "GAC_MSIL", "Microsoft.Win32.TaskScheduler", "v4.0_2.5.28.0__0d013ddd5178a2ae")
        Directory.CreateDirectory(gac)
        File.Copy(GetType(Microsoft.Win32.TaskScheduler.TaskService).Assembly.Location, Path.Combine(gac, "Microsoft.Win32.TaskScheduler.dll"))
        Environment.SetEnvironmentVariable("SystemRoot", systemRoot)
        Try
            ClickAndAnswer(_form.Button_SaveSuggestedSchedule)
            _form.Button_Scheduler_Clear.PerformClick()
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(_form.Label_Scheduler, {EventArgs.Empty})
            Assert.True(_form.RB_TaskTrue.Checked)
            Assert.Equal("12", _form.ComboBox1.Text)
        Finally
            Environment.SetEnvironmentVariable("SystemRoot", Nothing)
            Directory.Delete(systemRoot, True)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheTask()
        ClickAndAnswer(_form.Button_SaveSuggestedSchedule)
        Assert.True(File.Exists(TaskFile))
        Assert.Equal(_form.Translate("Msg_SuccessfullyRemoveTask"), ClickAndAnswer(_form.Button_Scheduler_Delete))
        Assert.False(File.Exists(TaskFile))
        Assert.EndsWith("N/A", _form.LblNextRun.Text)
    End Sub

End Class
