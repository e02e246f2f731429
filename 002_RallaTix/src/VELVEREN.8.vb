' Shows and edits one Windows Task Scheduler task named "RallaTix", and lists and removes the
' programs registered in the registry's uninstall keys. On the scheduler side, the save handler
' turns the option buttons and hour box into a daily trigger and a command line, and
' GetScheduleTask reads those back by matching the task's action and trigger text. Every save or
' delete ends with a fresh GetScheduleTask, so the labels always reflect the stored task. On the
' uninstaller side, ListPrograms() builds the columns and reads up to three uninstall locations.
' The delete handler matches selected rows back to registry keys by name and the hidden uninstall
' string column, then rebuilds the list.
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Net.NetworkInformation
Imports System.Runtime.CompilerServices
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the task named "RallaTix" and mirrors its state into the labels and option buttons. A
    ''' missing task or any exception leaves every label at N/A.
    ''' </summary>
    Public Sub GetScheduleTask()
        ' The Using block releases the Task Scheduler connection once the labels and buttons are
        ' filled.
        Using tService As New TaskService
            Dim Task As Task = tService.GetTask("RallaTix")
            Try
                If Not Task Is Nothing Then
                    LblNextRun.Text = [String].Format("{0} {1}", Translate("Msg_NextRun"), Task.NextRunTime)
                    ' A disabled task has no next run.
                    If Task.NextRunTime = Nothing Then LblNextRun.Text = [String].Format("{0} N/A", Translate("Msg_NextRun"))
                    ' For a Date, Nothing is the default value, so this compares against the
                    ' minimum date rather than testing for null.
                    If Task.LastRunTime = Nothing Then
                        LblLastRun.Text = Translate("Msg_LastRunNever")
                    Else
                        LblLastRun.Text = [String].Format("{0} {1}", Translate("Msg_LastRun"), Task.LastRunTime)
                    End If
                    ' These run after the text above is set and override it: any last-run time
                    ' whose text contains "1999" or "-99" is shown as never run.
                    If Task.LastRunTime.ToString.Contains("1999") Then
                        LblLastRun.Text = Translate("Msg_LastRunNever")
                    End If
                    If Task.LastRunTime.ToString.Contains("-99") Then
                        LblLastRun.Text = Translate("Msg_LastRunNever")
                    End If
                    ' The action text holds the executable path and its argument; the same text is
                    ' searched below for "silent" and "auto" to choose the mode button.
                    LblEnabled.Text = [String].Format("{0} {1}", Translate("Msg_Command"), Task.Definition.Actions.ToString)
                    LblMissedRuns.Text = [String].Format("{0} {1}", Translate("Msg_MissedRun"), Task.NumberOfMissedRuns)

                    ' Each of these picks one button of a pair, so a loaded task always leaves
                    ' exactly one of each pair checked.
                    If Task.Definition.Settings.StartWhenAvailable = True Then RB_ASAPTRUE.Checked = True Else RB_ASAPFALSE.Checked = True
                    If Task.Enabled = True Then RB_TaskTrue.Checked = True Else RB_TaskFalse.Checked = True

                    ' Deleting is offered only for an enabled task; a disabled one leaves the
                    ' delete button off.
                    If Task.Enabled = True Then
                        Button_Scheduler_Delete.Enabled = True
                    Else
                        Button_Scheduler_Delete.Enabled = False
                    End If
                    ' Both checks run in order, so text holding both words ends on the visible
                    ' button. Text holding neither word changes neither button.
                    If Task.Definition.Actions.ToString.Contains("silent") Then
                        RB_SilentMode.Checked = True
                    End If
                    If Task.Definition.Actions.ToString.Contains("auto") Then
                        RB_VisibleMode.Checked = True
                    End If

                    ' The AM/PM and interval buttons come from substrings of the trigger
                    ' description, so they depend on the exact wording of that text.
                    Dim TaskInfo As String = Task.Definition.Triggers.ToString

                    If TaskInfo.Contains("AM") Then RB_AM.Checked = True
                    If TaskInfo.Contains("PM") Then RB_PM.Checked = True

                    ' Every check runs, and a later match is applied after an earlier one. "30
                    ' day" does not match "3 day", because the 0 sits between the digit and the
                    ' space.
                    If TaskInfo.Contains("every day") Then RB_1Day.Checked = True
                    If TaskInfo.Contains("2 day") Then RB_2Day.Checked = True
                    If TaskInfo.Contains("3 day") Then RB_3Day.Checked = True
                    If TaskInfo.Contains("5 day") Then RB_5Day.Checked = True
                    If TaskInfo.Contains("7 day") Then RB_1Week.Checked = True
                    If TaskInfo.Contains("10 day") Then RB_10Day.Checked = True
                    If TaskInfo.Contains("14 day") Then RB_2Week.Checked = True
                    If TaskInfo.Contains("20 day") Then RB_20Day.Checked = True
                    If TaskInfo.Contains("30 day") Then RB_1Month.Checked = True

                    ' Only an exact "SYSTEM" user id selects the SYSTEM option; any other account
                    ' selects the user option.
                    If Task.Definition.Principal.UserId = "SYSTEM" Then RB_SYSTEM.Checked = True Else RB_USER.Checked = True


                    ' The hour saved as the trigger's start overrides the AM/PM choice taken from the
                    ' trigger text above. It converts to a 12-hour clock: 0 shows as 12 AM, 12 as 12 PM,
                    ' 13 as 1 PM.
                    Dim StartHour As Integer = Task.Definition.Triggers(0).StartBoundary.Hour
                    ' Hours 0 to 11 are AM, and 0 shows as 12. For example, a trigger at hour 0
                    ' leaves RB_AM checked and the box at 12.
                    If StartHour <= 11 Then RB_AM.Checked = True
                    If StartHour = 0 Then ComboBox1.Text = 12
                    If StartHour = 1 Then ComboBox1.Text = 1
                    If StartHour = 2 Then ComboBox1.Text = 2
                    If StartHour = 3 Then ComboBox1.Text = 3
                    If StartHour = 4 Then ComboBox1.Text = 4
                    If StartHour = 5 Then ComboBox1.Text = 5
                    If StartHour = 6 Then ComboBox1.Text = 6
                    If StartHour = 7 Then ComboBox1.Text = 7
                    If StartHour = 8 Then ComboBox1.Text = 8
                    If StartHour = 9 Then ComboBox1.Text = 9
                    If StartHour = 10 Then ComboBox1.Text = 10
                    If StartHour = 11 Then ComboBox1.Text = 11

                    ' Hours 12 to 23 are PM and shown less 12, except 12 itself. For example, hour
                    ' 19 checks RB_PM and sets the box to 7.
                    If StartHour >= 12 Then RB_PM.Checked = True
                    If StartHour = 12 Then ComboBox1.Text = 12
                    If StartHour = 13 Then ComboBox1.Text = 1
                    If StartHour = 14 Then ComboBox1.Text = 2
                    If StartHour = 15 Then ComboBox1.Text = 3
                    If StartHour = 16 Then ComboBox1.Text = 4
                    If StartHour = 17 Then ComboBox1.Text = 5
                    If StartHour = 18 Then ComboBox1.Text = 6
                    If StartHour = 19 Then ComboBox1.Text = 7
                    If StartHour = 20 Then ComboBox1.Text = 8
                    If StartHour = 21 Then ComboBox1.Text = 9
                    If StartHour = 22 Then ComboBox1.Text = 10
                    If StartHour = 23 Then ComboBox1.Text = 11


                Else
                    ' No task of that name: the labels fall back to N/A and the delete button is
                    ' disabled.
                    Call NoTaskScheduled()
                End If
            Catch ex As Exception
                ' An exception while reading any task property also lands here, so the tab shows
                ' N/A instead of failing partway through.
                NoTaskScheduled()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Resets only the four labels and the delete button. The option buttons and hour keep whatever
    ''' was last shown or chosen.
    ''' </summary>
    Private Sub NoTaskScheduled()
        LblNextRun.Text = [String].Format("{0} N/A", Translate("Msg_NextRun"))
        LblLastRun.Text = [String].Format("{0} N/A", Translate("Msg_LastRun"))
        LblEnabled.Text = [String].Format("{0} N/A", Translate("Msg_Command"))
        LblMissedRuns.Text = [String].Format("{0} N/A", Translate("Msg_MissedRun"))

        Button_Scheduler_Delete.Enabled = False

    End Sub

    ''' <summary>
    ''' The six groups of option buttons on the scheduler tab. Each needs one choice before a save.
    ''' </summary>
    Private Function ScheduleGroups() As GroupBox()
        ' Both the save check and the clear button iterate this array, so a group added here
        ' becomes both required on save and cleared by Clear.
        Return {GroupBox_Scheduler_Frequency, GroupBox_Scheduler_AMPM, GroupBox_Scheduler_LoggedIn, GroupBox_Scheduler_RunASAP, GroupBox_Scheduler_Enabled, GroupBox_Scheduler_Visibility}
    End Function

    ''' <summary>
    ''' Registers the task "RallaTix" from the choices on the tab, in the form GetScheduleTask reads
    ''' back: the interval button's Tag is the number of days, the mode button's Tag the argument.
    ''' </summary>
    Private Sub Button_Scheduler_SaveCustom_Click(sender As Object, e As EventArgs) Handles Button_Scheduler_SaveCustom.Click
        ' A group with no checked button stops the save with a warning before any task is touched.
        For Each Group As GroupBox In ScheduleGroups()
            If Not Group.Controls.OfType(Of RadioButton).Any(Function(rb) rb.Checked) Then
                MsgBox(Translate("Msg_PleaseVerifyAll6Radio"), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next
        ' An empty hour would make the CInt below fail, so it is caught here with its own message.
        If ComboBox1.Text = "" Then
            MsgBox(Translate("Msg_SelectAnHour"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' 12 AM is hour 0 and 12 PM hour 12, the reverse of what GetScheduleTask shows.
        Dim RunHour As Integer = CInt(ComboBox1.Text) Mod 12
        ' Traces: 12 PM gives 12 Mod 12 = 0, plus 12 = 12. 7 PM gives 7 + 12 = 19. 12 AM gives 0
        ' with nothing added.
        If RB_PM.Checked = True Then RunHour += 12
        ' First finds a match here because the loop above already returned when the frequency
        ' group had none checked.
        Dim Interval As RadioButton = GroupBox_Scheduler_Frequency.Controls.OfType(Of RadioButton).First(Function(rb) rb.Checked)
        ' When silent is not checked, the visible button's Tag is used as the argument.
        Dim Mode As RadioButton = If(RB_SilentMode.Checked, RB_SilentMode, RB_VisibleMode)

        Using tService As New TaskService
            ' NewTask only builds a definition in memory; nothing is stored until
            ' RegisterTaskDefinition below.
            Dim td As TaskDefinition = tService.NewTask
            td.RegistrationInfo.Description = Translate("Task_Description")
            ' The trigger starts today at RunHour and repeats every Tag days. For example, a Tag
            ' of 7 with RunHour 12 runs at noon, starting today, then every seventh day. A Tag
            ' that is not a whole number makes CShort throw.
            td.Triggers.Add(New DailyTrigger With {.DaysInterval = CShort(Interval.Tag), .StartBoundary = Date.Today.AddHours(RunHour)})
            ' The action runs this same executable with the mode button's Tag as its argument.
            ' GetScheduleTask later looks for "silent" or "auto" in this action's text.
            td.Actions.Add(New ExecAction(Application.ExecutablePath, Mode.Tag))
            td.Settings.StartWhenAvailable = RB_ASAPTRUE.Checked
            td.Settings.Enabled = RB_TaskTrue.Checked
            ' CreateOrUpdate replaces any existing "RallaTix" task. SYSTEM registers as a service
            ' account with no password. Otherwise the task uses the current user with an
            ' interactive token, which runs only while that user is logged on.
            If RB_SYSTEM.Checked = True Then
                tService.RootFolder.RegisterTaskDefinition("RallaTix", td, TaskCreation.CreateOrUpdate, "SYSTEM", Nothing, TaskLogonType.ServiceAccount)
            Else
                tService.RootFolder.RegisterTaskDefinition("RallaTix", td, TaskCreation.CreateOrUpdate, Security.Principal.WindowsIdentity.GetCurrent.Name, Nothing, TaskLogonType.InteractiveToken)
            End If
        End Using
        MsgBox(Translate("Msg_ScheduleCreateSuccessfully"), MsgBoxStyle.Information)
        ' Reading the task back makes the labels show the stored values, such as its next run
        ' time.
        GetScheduleTask()
    End Sub

    ''' <summary>
    ''' Saves the recommended schedule: every week at 12 PM, silent, as SYSTEM, run when available,
    ''' enabled.
    ''' </summary>
    Private Sub Button_SaveSuggestedSchedule_Click(sender As Object, e As EventArgs) Handles Button_SaveSuggestedSchedule.Click
        ' Sets every required choice, then reuses the custom save handler, so the same checks and
        ' registration path apply.
        RB_1Week.Checked = True
        ComboBox1.Text = "12"
        RB_PM.Checked = True
        RB_SYSTEM.Checked = True
        RB_ASAPTRUE.Checked = True
        RB_TaskTrue.Checked = True
        RB_SilentMode.Checked = True
        Button_Scheduler_SaveCustom_Click(sender, e)
    End Sub

    ''' <summary>Unchecks every option button and the hour. The saved task is left as it is.</summary>
    Private Sub Button_Scheduler_Clear_Click(sender As Object, e As EventArgs) Handles Button_Scheduler_Clear.Click
        ' Goes through the same groups the save check requires, so after this a save is refused
        ' until each group is chosen again.
        For Each Group As GroupBox In ScheduleGroups()
            For Each rb As RadioButton In Group.Controls.OfType(Of RadioButton)
                rb.Checked = False
            Next
        Next
        ' An index of -1 leaves no hour selected.
        ComboBox1.SelectedIndex = -1
    End Sub

    ''' <summary>Removes the task "RallaTix"; the labels then show N/A.</summary>
    Private Sub Button_Scheduler_Delete_Click(sender As Object, e As EventArgs) Handles Button_Scheduler_Delete.Click
        Using tService As New TaskService
            ' The False argument lets the call pass without an error when no task of that name
            ' exists.
            tService.RootFolder.DeleteTask("RallaTix", False)
        End Using
        MsgBox(Translate("Msg_SuccessfullyRemoveTask"), MsgBoxStyle.Information)
        ' With the task gone, GetScheduleTask takes the no-task path and shows N/A.
        GetScheduleTask()
    End Sub

    Private Sub ViewWindowsUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewWindowsUpdatesToolStripMenuItem.Click, Label_Uninstaller_ShowUpdates.Click, Button_Uninstaller_ShowUpdates.Click
        ' Clear removes the columns as well as the items; ListPrograms() adds the columns again.
        ListView_Uninstall.Clear()
        ' When this flag is False, the listing hides entries whose names look like Microsoft
        ' updates; each click flips it.
        If ViewWindowsUpdates = False Then ViewWindowsUpdates = True Else ViewWindowsUpdates = False

        ' The label flips between its two captions in step with the flag, assuming it started on
        ' one of them.
        If Label_Uninstaller_ShowUpdates.Text = Translate("Msg_ShowAll") Then Label_Uninstaller_ShowUpdates.Text = Translate("Msg_Hide") Else Label_Uninstaller_ShowUpdates.Text = Translate("Msg_ShowAll")

        ListPrograms()
    End Sub

    Private Sub RefreshListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshListToolStripMenuItem.Click, LblRefresh.Click, Button_Uninstaller_Refresh.Click
        ' Clearing first stops ListPrograms() from adding a second set of columns and repeating
        ' every row.
        ListView_Uninstall.Clear()
        ListPrograms()
    End Sub

    ''' <summary>
    ''' Lists each subkey of RegPath under HKLM, or under HKCU when CurrentUser is True. Each entry
    ''' with a DisplayName becomes a row with five columns in header order: name, version,
    ''' publisher, uninstall string, install date. RegPath must end with a backslash, because subkey
    ''' paths are built by joining it with each subkey name.
    ''' </summary>
    Public Sub ListPrograms(ByVal RegPath As String, ByVal CurrentUser As Boolean, ByVal Filtered As Boolean, ByVal Filter As String)
        Dim MainRegKey As RegistryKey

        If CurrentUser = False Then
            MainRegKey = Registry.LocalMachine.OpenSubKey(RegPath, False)
        Else
            MainRegKey = Registry.CurrentUser.OpenSubKey(RegPath, False)
        End If

        ' A location that does not exist, such as an absent Wow6432Node key, adds no rows.
        If MainRegKey IsNot Nothing Then
            For Each Subkey As String In MainRegKey.GetSubKeyNames

                Dim UninstallerPath As RegistryKey

                If CurrentUser = False Then
                    UninstallerPath = Registry.LocalMachine.OpenSubKey(RegPath & Subkey, False)
                Else
                    UninstallerPath = Registry.CurrentUser.OpenSubKey(RegPath & Subkey, False)
                End If

                ' Entries without a DisplayName value are left out of the list.
                If UninstallerPath.GetValueNames.Contains("DisplayName") Then
                    ' GetValue returns Nothing for a missing value; each such value is turned into
                    ' "" below, so every row gets all five columns.
                    Dim StrDispName As String = UninstallerPath.GetValue("DisplayName")
                    Dim StrDispVer As String = UninstallerPath.GetValue("DisplayVersion")
                    Dim StrPubl As String = UninstallerPath.GetValue("Publisher")
                    Dim StrUnIstall As String = UninstallerPath.GetValue("UninstallString")
                    Dim StrDatum As String = UninstallerPath.GetValue("InstallDate")
                    Dim StrIcon As String = UninstallerPath.GetValue("DisplayIcon")

                    Dim Listitem As New ListViewItem

                    ' These view settings are reapplied for each entry. Ascending sorting orders
                    ' the rows by the display name column.
                    ListView_Uninstall.View = Windows.Forms.View.Details
                    ListView_Uninstall.LabelEdit = False
                    ListView_Uninstall.AllowColumnReorder = True
                    ListView_Uninstall.FullRowSelect = True
                    ListView_Uninstall.GridLines = True
                    ListView_Uninstall.Sorting = Windows.Forms.SortOrder.Ascending

                    ' VB compares a string with Nothing as if it were "", so a Filter of Nothing
                    ' or "" takes the Else branch.
                    If Filter <> Nothing Then
                        ' The name is upper-cased before matching, so a Filter with lower-case
                        ' letters finds nothing.
                        If StrDispName.ToString.ToUpper.Contains(Filter) Then
                            Listitem.Text = StrDispName.ToString
                            If StrDispVer = Nothing Then StrDispVer = ""
                            Listitem.SubItems.Add(StrDispVer.ToString)
                            If StrPubl = Nothing Then StrPubl = ""
                            Listitem.SubItems.Add(StrPubl.ToString)
                            If StrUnIstall = Nothing Then StrUnIstall = ""
                            Listitem.SubItems.Add(StrUnIstall.ToString)
                            If StrDatum = Nothing Then StrDatum = ""
                            If StrDatum <> "" Then
                                ' InstallDate is expected as eight digits, year first. Trace with
                                ' "12345678": the first four digits are moved to the end, giving
                                ' "56781234". Slashes then go in at 4 and at 2, giving
                                ' "56/78/1234", which is month/day/year.
                                StrDatum = StrDatum.PadLeft(8, "0")
                                StrDatum = StrDatum.Insert(StrDatum.Length, StrDatum.Substring(0, 4)).Remove(0, 4)
                                StrDatum = StrDatum.Insert(4, "/").Insert(2, "/")
                                Listitem.SubItems.Add(StrDatum.ToString)
                            Else
                                Listitem.SubItems.Add(StrDatum.ToString)
                            End If

                            ListView_Uninstall.Items.Add(Listitem)
                        End If
                    Else
                        ' The match is case sensitive, so only these exact spellings hide an
                        ' entry, for example "Microsoft" but not "microsoft".
                        If ViewWindowsUpdates = False Then
                            If Not StrDispName.ToString.Contains("Microsoft") And Not StrDispName.ToString.Contains("Hotfix") And Not StrDispName.ToString.Contains("Security Update") And Not StrDispName.ToString.Contains("Update for") Then
                                Listitem.Text = StrDispName.ToString
                                If StrDispVer = Nothing Then StrDispVer = ""
                                Listitem.SubItems.Add(StrDispVer.ToString)
                                If StrPubl = Nothing Then StrPubl = ""
                                Listitem.SubItems.Add(StrPubl.ToString)
                                If StrUnIstall = Nothing Then StrUnIstall = ""
                                Listitem.SubItems.Add(StrUnIstall.ToString)
                                If StrDatum = Nothing Then StrDatum = ""
                                If StrDatum <> "" Then
                                    StrDatum = StrDatum.PadLeft(8, "0")
                                    StrDatum = StrDatum.Insert(StrDatum.Length, StrDatum.Substring(0, 4)).Remove(0, 4)
                                    StrDatum = StrDatum.Insert(4, "/").Insert(2, "/")
                                    Listitem.SubItems.Add(StrDatum.ToString)
                                Else
                                    Listitem.SubItems.Add(StrDatum.ToString)
                                End If

                                ListView_Uninstall.Items.Add(Listitem)
                            End If
                        Else
                            ' With updates shown, every entry that has a DisplayName is added.
                            Listitem.Text = StrDispName.ToString
                            If StrDispVer = Nothing Then StrDispVer = ""
                            Listitem.SubItems.Add(StrDispVer.ToString)
                            If StrPubl = Nothing Then StrPubl = ""
                            Listitem.SubItems.Add(StrPubl.ToString)
                            If StrUnIstall = Nothing Then StrUnIstall = ""
                            Listitem.SubItems.Add(StrUnIstall.ToString)
                            If StrDatum = Nothing Then StrDatum = ""
                            If StrDatum <> "" Then
                                StrDatum = StrDatum.PadLeft(8, "0")
                                StrDatum = StrDatum.Insert(StrDatum.Length, StrDatum.Substring(0, 4)).Remove(0, 4)
                                StrDatum = StrDatum.Insert(4, "/").Insert(2, "/")
                                Listitem.SubItems.Add(StrDatum.ToString)
                            Else
                                Listitem.SubItems.Add(StrDatum.ToString)
                            End If

                            ListView_Uninstall.Items.Add(Listitem)
                        End If
                    End If

                End If
                ' Each subkey handle is closed on every pass, whether or not a row was added.
                UninstallerPath.Close()
            Next Subkey
            MainRegKey.Close()
        End If
    End Sub

    Private Sub RemoveProgramEntry_click(ByVal sender As [Object], ByVal e As EventArgs) Handles RemoveProgramEntry.Click, Label_Uninstaller_Delete.Click, Button_Uninstaller_Delete.Click


        ' Every selected row is checked in three passes: current user, local machine, then the
        ' 32-bit view on 64-bit systems.
        Dim lvi As ListView.SelectedListViewItemCollection = ListView_Uninstall.SelectedItems

        For Each current As [Object] In lvi
            Dim SubPath As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
            Dim RegUserName As String
            Dim Uninstallstring As String

            Dim UserUninstallKey As RegistryKey = Registry.CurrentUser.OpenSubKey(SubPath, False)
            ' When the user uninstall key is absent, the user pass is skipped for this row.
            If UserUninstallKey Is Nothing Then Continue For
            For Each SubKey As String In UserUninstallKey.GetSubKeyNames
                Dim CurrSubKey As RegistryKey = Registry.CurrentUser.OpenSubKey(SubPath & SubKey, False)
                RegUserName = CurrSubKey.GetValue("DisplayName")
                Uninstallstring = CurrSubKey.GetValue("UninstallString")

                ' Column 3 is the hidden uninstall string column. When it is empty, the name alone
                ' decides a match, so several keys with the same name each get their own prompt.
                If current.SubItems(3).Text = "" Then
                    If RegUserName = current.SubItems(0).Text Then
                        ' The key's Name starts with the hive; removing that prefix gives the path
                        ' relative to CurrentUser that DeleteSubKey expects.
                        Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_CURRENT_USER\", "")
                        If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                            ' DeleteSubKey removes only a key without child keys. A key with
                            ' children raises an exception, whose message is shown.
                            Try
                                My.Computer.Registry.CurrentUser.DeleteSubKey(fullRegpath)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        End If
                    End If
                Else
                    ' With an uninstall string present, both the name and the string must equal
                    ' the registry values. This narrows the match to the key the row was read
                    ' from.
                    If RegUserName = current.SubItems(0).Text And Uninstallstring = current.SubItems(3).Text Then
                        Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_CURRENT_USER\", "")
                        If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                            Try
                                My.Computer.Registry.CurrentUser.DeleteSubKey(fullRegpath)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        End If
                    End If
                End If

                CurrSubKey.Close()
            Next SubKey
            UserUninstallKey.Close()

        Next current

        ' Same matching as the user pass, against the machine-wide key. Without write access to
        ' HKLM, the delete raises an exception and its message is shown.
        For Each current As [Object] In lvi
            Dim SubPath1 As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
            Dim RegLmName As String
            Dim RegLmUninstallstring As String

            Dim MachineUninstallKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SubPath1, False)
            For Each SubKey As String In MachineUninstallKey.GetSubKeyNames
                Dim CurrSubKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SubPath1 & SubKey, False)
                RegLmName = CurrSubKey.GetValue("DisplayName")
                RegLmUninstallstring = CurrSubKey.GetValue("UninstallString")

                If current.SubItems(3).Text = "" Then
                    If RegLmName = current.SubItems(0).Text Then
                        ' The HKLM prefix is removed so the path is relative to LocalMachine.
                        Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_LOCAL_MACHINE\", "")
                        If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                            Try
                                My.Computer.Registry.LocalMachine.DeleteSubKey(fullRegpath)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        End If
                    End If
                Else
                    If RegLmName = current.SubItems(0).Text And RegLmUninstallstring = current.SubItems(3).Text Then
                        Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_LOCAL_MACHINE\", "")
                        If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                            Try
                                My.Computer.Registry.LocalMachine.DeleteSubKey(fullRegpath)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        End If
                    End If
                End If


                CurrSubKey.Close()
            Next SubKey
            MachineUninstallKey.Close()

        Next current

        ' This location is searched only on 64-bit systems, matching the locations ListPrograms()
        ' reads.
        If LocalMachineInfo.Is64bit = True Then
            For Each current1 As [Object] In lvi
                Dim SubPathWow64 As String = "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\"
                Dim RegLm6432Name As String
                Dim RegLm6432Uninstallstring As String

                Dim WowUninstallKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SubPathWow64, False)
                For Each SubKey As String In WowUninstallKey.GetSubKeyNames
                    Dim CurrSubKey As RegistryKey = Registry.LocalMachine.OpenSubKey(SubPathWow64 & SubKey, False)
                    RegLm6432Name = CurrSubKey.GetValue("DisplayName")
                    RegLm6432Uninstallstring = CurrSubKey.GetValue("UninstallString")

                    ' Same name and uninstall string rule as the two passes above.
                    If current1.SubItems(3).Text = "" Then
                        If RegLm6432Name = current1.SubItems(0).Text Then
                            Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_LOCAL_MACHINE\", "")
                            If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                                Try
                                    My.Computer.Registry.LocalMachine.DeleteSubKey(fullRegpath)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try

                            End If
                        End If
                    Else
                        If RegLm6432Name = current1.SubItems(0).Text And RegLm6432Uninstallstring = current1.SubItems(3).Text Then
                            Dim fullRegpath As String = CurrSubKey.Name.ToString.Replace("HKEY_LOCAL_MACHINE\", "")
                            If MsgBox(String.Format("{0} {1} {2} {3}", Translate("Msg_DeleteRegistryEntry"), vbCrLf, vbCrLf, CurrSubKey.Name.ToString), MsgBoxStyle.YesNo, Translate("Msg_Verify")) = MsgBoxResult.Yes Then

                                Try
                                    My.Computer.Registry.LocalMachine.DeleteSubKey(fullRegpath)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                End Try

                            End If
                        End If
                    End If


                    CurrSubKey.Close()
                Next SubKey
                WowUninstallKey.Close()

            Next current1


        End If

        ' The list is read again, so the deleted entries leave it.
        ListView_Uninstall.Clear()
        ' The list is rebuilt from the registry, which also recreates the columns that Clear
        ' removed.
        ListPrograms()
    End Sub

    ''' <summary>
    ''' Adds the five columns in the order the rows fill them. The uninstall string column has width
    ''' 0, so it is hidden, yet the delete handler reads it as SubItems(3). Each call adds columns
    ''' again, so callers clear the list first.
    ''' </summary>
    Public Sub ListPrograms()

        Dim colHeader As ListView.ColumnHeaderCollection = ListView_Uninstall.Columns
        colHeader.Add(Translate("Display_Name"), 185)
        colHeader.Add(Translate("Version"), 85)
        colHeader.Add(Translate("Publisher"), 110)
        colHeader.Add(Translate("Uninstall_String"), 0)
        colHeader.Add(Translate("Install_Date"), 85)

        ListView_Uninstall.View = Windows.Forms.View.Details

        ' Machine-wide entries are listed first, then 32-bit entries on 64-bit systems, then the
        ' current user's entries, all sorted together by name.
        ListPrograms("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", False, False, Nothing)

        If LocalMachineInfo.Is64bit = True Then ListPrograms("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\", False, False, Nothing)

        ' With Filter Nothing, the Filtered argument makes no difference, and user entries pass
        ' through the same update-hiding rule.
        ListPrograms("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", True, True, Nothing)

    End Sub

End Class
