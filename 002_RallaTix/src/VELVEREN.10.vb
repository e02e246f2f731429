' Handles the main window's tab switching and the context menu shared by the app checkboxes.
' Per-app choices are kept as "0"/"1" string values under HKLM\SOFTWARE\RallaTix\Options, and an
' auto-install list is kept in RallaTix.ini beside the executable. A tab is switched by hiding
' every Panel inside Panel_Main and showing one, with one colour scheme throughout: 60,60,60 marks
' the selected tab, 100,100,100 an idle one, and 85,85,85 an idle one under the mouse.
' AppMenuStip_Opening must run before any of the menu's click handlers, because it sets each
' item's caption from the stored values and each handler reads that caption to choose between
' enabling and disabling.
Imports Microsoft.Win32
Imports System.Security.Principal
Imports System.IO
Imports System.EventArgs
Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form


#Region "Main Panel Swap"


    ''' <summary>
    ''' Scheduler tab click: hides every Panel directly inside Panel_Main (other control types keep
    ''' their visibility), shows the scheduler panel and repaints the tab strip. The scheduler view
    ''' is filled only when a usable task-scheduler library is found. Otherwise the update-status
    ''' panel and the Apps tab end up shown as selected instead.
    ''' </summary>
    Private Sub PictureBox19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Scheduler.Click, PictureBox_scheduler.Click
        For Each ctrl As Control In Panel_Main.Controls
            If TypeOf ctrl Is Panel Then
                ctrl.Visible = False
            End If
        Next
        Panel_Main_Scheduler.Visible = True
        ' Only this tab's picture and label get the selected shade. Every other tab is reset to
        ' idle, which also clears a leftover hover shade of 85,85,85.
        PictureBox_scheduler.BackColor = Color.FromArgb(60, 60, 60)
        Label_Scheduler.BackColor = Color.FromArgb(60, 60, 60)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100)
        Label_Options.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        Label_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_about.BackColor = Color.FromArgb(100, 100, 100)
        Label10.BackColor = Color.FromArgb(100, 100, 100)
        ' First choice is the library in the global assembly cache under SystemRoot, at one exact
        ' versioned folder path; no other installed version there is looked for.
        If My.Computer.FileSystem.FileExists(Environment.GetEnvironmentVariable("SystemRoot") & "\Microsoft.NET\assembly\GAC_MSIL\Microsoft.Win32.TaskScheduler\v4.0_2.5.28.0__0d013ddd5178a2ae\Microsoft.Win32.TaskScheduler.dll") = True Then
            GetScheduleTask()
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll") Then

            If System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll").FileVersion.ToString = "2.5.28.0" Then
                GetScheduleTask()
            Else
                ' The user may fetch the library into the startup folder. The scheduler view is
                ' not built in this session either way; the message only asks for a restart, after
                ' which the local copy is checked again.
                If MsgBox(Translate("Msg_ScheduleFeatureNeedDLL"), vbYesNo, "Additional file needed") = vbYes Then
                    Log("Downloading: " & TaskSchedulerv4Download & " to " & Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                    ' The download is started without waiting, so the restart message can appear
                    ' before the file has finished arriving.
                    globaldownload.DownloadFileAsync(New Uri(TaskSchedulerv4Download), Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                    MessageBox.Show(Translate("Msg_RestartNeeded"), "Restart RallaTix", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Both answers end in the same fallback: scheduler panel hidden, update-status
                    ' panel shown, and the Apps tab drawn as selected.
                    Panel_Main_Scheduler.Visible = False
                    Panel_Main_UpdateStatus.Visible = True
                    PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
                    Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
                    PictureBox_Apps.BackColor = Color.FromArgb(60, 60, 60)
                    Label_Apps.BackColor = Color.FromArgb(60, 60, 60)

                Else
                    Panel_Main_Scheduler.Visible = False
                    Panel_Main_UpdateStatus.Visible = True
                    PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
                    Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
                    PictureBox_Apps.BackColor = Color.FromArgb(60, 60, 60)
                    Label_Apps.BackColor = Color.FromArgb(60, 60, 60)
                End If

            End If
        Else

            ' No library in either place: same prompt, download and fallback as for a local copy
            ' of the wrong version.
            If MsgBox(Translate("Msg_ScheduleFeatureNeedDLL"), vbYesNo, "Additional file needed") = vbYes Then
                Log("Downloading: " & TaskSchedulerv4Download & " to " & Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                globaldownload.DownloadFileAsync(New Uri(TaskSchedulerv4Download), Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                MessageBox.Show(Translate("Msg_RestartNeeded"), "Restart RallaTix", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Panel_Main_Scheduler.Visible = False
                Panel_Main_UpdateStatus.Visible = True
                PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
                Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
                PictureBox_Apps.BackColor = Color.FromArgb(60, 60, 60)
                Label_Apps.BackColor = Color.FromArgb(60, 60, 60)

            Else
                Panel_Main_Scheduler.Visible = False
                Panel_Main_UpdateStatus.Visible = True
                PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
                Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
                PictureBox_Apps.BackColor = Color.FromArgb(60, 60, 60)
                Label_Apps.BackColor = Color.FromArgb(60, 60, 60)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Hover highlight for the About tab. Only an idle tab (100,100,100) is lightened to 85,85,85,
    ''' so a selected tab at 60,60,60 keeps its shade while the mouse passes over it.
    ''' </summary>
    Private Sub PictureBox_Options_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_about.MouseEnter, Label10.MouseEnter
        If PictureBox_about.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_about.BackColor = Color.FromArgb(85, 85, 85)
            Label10.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub
    ''' <summary>
    ''' Restores idle only from the hover shade. If the tab was clicked (turning it 60,60,60) while
    ''' hovered, leaving it changes nothing.
    ''' </summary>
    Private Sub PictureBox_Options_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_about.MouseLeave, Label10.MouseLeave
        If PictureBox_about.BackColor = Color.FromArgb(85, 85, 85) Then
            PictureBox_about.BackColor = Color.FromArgb(100, 100, 100)
            Label10.BackColor = Color.FromArgb(100, 100, 100)
        End If
    End Sub
    ''' <summary>
    ''' The About tab marks itself selected, shows the running version against RallaTixProVersion,
    ''' and resets the other tabs to idle.
    ''' </summary>
    Private Sub PictureBox20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click, PictureBox_about.Click
        PictureBox_about.BackColor = Color.FromArgb(60, 60, 60)
        Label10.BackColor = Color.FromArgb(60, 60, 60)


        ' Same panel swap as the scheduler tab: every Panel child of Panel_Main is hidden before
        ' the About panel is shown.
        For Each ctrl As Control In Panel_Main.Controls
            If TypeOf ctrl Is Panel Then
                ctrl.Visible = False
            End If
        Next
        Dim currVer As String
        currVer = My.Application.Info.Version.ToString
        If CompareVersions(currVer, RallaTixProVersion) >= 0 Then
            Label_VersionInfo.ForeColor = Color.Green
            Label_VersionInfo.Text = String.Format("{0} {1}", Translate("Msg_YouAreRunningTheLatestVersion"), currVer)
        Else
            Label_VersionInfo.ForeColor = Color.Red
            Label_VersionInfo.Text = String.Format("{0} {1}", Translate("Msg_YouAreNotRunningTheLatestVersion"), currVer)
        End If


        Panel_Main_About.Visible = True
        ' The other tabs go back to idle; the About tab itself was set to the selected shade
        ' before the swap.
        PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
        Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100)
        Label_Options.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)

        PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        Label_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)

    End Sub
#End Region
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowOnlyInstalledBackgroundWorker.RunWorkerAsync()
    End Sub
    Private Sub ShowOnlyInstalledBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ShowOnlyInstalledBackgroundWorker.DoWork

    End Sub



    ''' <summary>
    ''' Scrolls the app list back to its top; PerformLayout then makes the flow panel lay out its
    ''' children again at that scroll position. Every other JumpTo handler does exactly the same,
    ''' whatever its number.
    ''' </summary>
    Private Sub JumpTo1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo6(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo7(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo8(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo9(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub
    Private Sub JumpTo12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlowLayoutPanel_AppsMain.VerticalScroll.Value = 0
        FlowLayoutPanel_AppsMain.PerformLayout()
    End Sub

    ''' <summary>
    ''' Shows the concatenation of AppsHKLM and AppsHKCU in one message box, then AppsToInstall in a
    ''' second. The boxes appear one after the other because MsgBox blocks until it is closed.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lines = AppsHKLM + AppsHKCU
        MsgBox(lines).ToString()
        Dim linestwo = AppsToInstall
        MsgBox(linestwo).ToString()
    End Sub
    ''' <summary>
    ''' Toggles per-app scanning for the checkbox the menu was opened on. The direction comes from
    ''' the item's caption, which AppMenuStip_Opening set from the stored Skip_ value, so this
    ''' handler relies on that one having run first.
    ''' </summary>
    Private Sub toolstrip_disableupdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_DisableScanningPerApp.Click

        Dim regKey As Microsoft.Win32.RegistryKey
        ' StartupOptions creates SOFTWARE\RallaTix\Options, so the key is there to open.
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' Enabling stores "0" under Skip_ plus the control name; for a checkbox named Chk_X the
        ' value is Skip_Chk_X. It also clears the strikeout and re-ticks the box only when its
        ' forecolor is OutdatedColor.
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_EnableScanningForThisApp") Then

            regKey.SetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, "0")
            ' The menu's source control is taken to be a CheckBox through an implicit conversion.
            Dim EnableAppCheckbox As CheckBox = AppMenuStip.SourceControl
            EnableAppCheckbox.Font = New Font(EnableAppCheckbox.Font, System.Drawing.FontStyle.Regular)
            If EnableAppCheckbox.ForeColor = OutdatedColor Then
                EnableAppCheckbox.Checked = True
            End If
            AppMenuStip.SourceControl.Tag = "AutoCheck"

        End If
        ' Both captions are tested in turn, but the first branch leaves the caption unchanged, so
        ' at most one branch runs per click.
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp") Then

            ' Disabling stores "1" and strikes the text through, paints it black and unticks it.
            ' Black is also the colour AppMenuStip_Opening uses to hide the Uninstall item, so
            ' that item no longer shows for this app.
            regKey.SetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, "1")
            Dim DisableCheckbox As CheckBox = AppMenuStip.SourceControl
            DisableCheckbox.Font = New Font(DisableCheckbox.Font, System.Drawing.FontStyle.Strikeout)
            DisableCheckbox.ForeColor = Color.Black
            DisableCheckbox.Checked = False

            AppMenuStip.SourceControl.Tag = "DisableAppScan"


        End If
    End Sub
    ''' <summary>
    ''' Same caption-driven toggle as the scanning item, here for DisableAutoCheck_ plus the control
    ''' name. Only the stored value and the Tag change, not the checkbox's look.
    ''' </summary>
    Private Sub toolstrip_disableautocheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_DisableAutoUpdatePerApp.Click

        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        If ToolStrip_DisableAutoUpdatePerApp.Text = Translate("ToolTip_EnableAutoUpdateForThisApp") Then

            regKey.SetValue("DisableAutoCheck_" & AppMenuStip.SourceControl.Name.ToString, "0")
            AppMenuStip.SourceControl.Tag = "AutoCheck"

        End If
        If ToolStrip_DisableAutoUpdatePerApp.Text = Translate("ToolTip_DisableAutoUpdateForThisApp") Then

            regKey.SetValue("DisableAutoCheck_" & AppMenuStip.SourceControl.Name.ToString, "1")
            AppMenuStip.SourceControl.Tag = "DisableAutoAppCheck"
        End If
    End Sub

    ''' <summary>
    ''' Writes one string value under HKLM\SOFTWARE\RallaTix\Options and creates the key first if it
    ''' is missing. Writing under HKLM needs write access there, normally an elevated process.
    ''' </summary>
    Public Sub SetOptionsRegistry(ByVal ValueName As String, ByVal ValueData As String)
        Dim regKey As Microsoft.Win32.RegistryKey
        ' The key is first opened for writing; only when that returns Nothing is it created.
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        If regKey Is Nothing Then
            regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            ' CreateSubKey makes both missing levels in one call and returns the new key already
            ' writable, so SetValue below works on either path.
            regKey = regKey.CreateSubKey("RallaTix\Options")
        End If
        ' Stores ValueData as a string value, overwriting any existing value of that name. For
        ' example, ("Skip_Chk_X", "1") leaves Skip_Chk_X = "1".
        regKey.SetValue(ValueName, ValueData)
    End Sub
    ''' <summary>
    ''' Toggles the Manual_Install_ value for the app under the menu, using the caption set in
    ''' AppMenuStip_Opening: the disable caption writes "1" and the enable caption writes "0".
    ''' Unlike the scanning toggle, the checkbox and its Tag are left untouched.
    ''' </summary>
    Private Sub toolstrip_enableupdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_DisableSilentInstallPerApp.Click
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        If ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_DisableSilentInstallForThisApp") Then

            regKey.SetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString, "1")


        End If
        If ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_EnableSilentInstallForThisApp") Then

            regKey.SetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString, "0")

        End If
    End Sub

    ''' <summary>
    ''' Runs each time the shared menu opens and prepares it for the control it was opened on: which
    ''' items show, plus each toggle's caption, icon and tooltip. Those captions are the state the
    ''' click handlers read, so the values stored under Options drive the next click.
    ''' </summary>
    Private Sub AppMenuStip_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AppMenuStip.Opening

        ' Names starting with Chk_Portable get the portable reset item and lose the silent-install
        ' item; every other name gets the reverse.
        If AppMenuStip.SourceControl.Name.ToString.StartsWith("Chk_Portable") Then
            ToolStrip_PortableAppReset.Visible = True
            ToolStripSeparator__UnderResetPortablApp.Visible = True
            ToolStrip_DisableSilentInstallPerApp.Visible = False
            ToolStripSeparator__UnderDisableSilentInstall.Visible = False
        Else
            ToolStrip_UninstallApp.Visible = True
            ToolStripSeparator__UnderUninstallApp.Visible = True
            ToolStrip_DisableSilentInstallPerApp.Visible = True
            ToolStripSeparator__UnderDisableSilentInstall.Visible = True
            ToolStrip_PortableAppReset.Visible = False
            ToolStripSeparator__UnderResetPortablApp.Visible = False
        End If
        ' A black forecolor hides the Uninstall item; any other forecolor shows it.
        If AppMenuStip.SourceControl.ForeColor = Color.Black Then
            ToolStrip_UninstallApp.Visible = False
            ToolStripSeparator__UnderUninstallApp.Visible = False
        Else
            ToolStrip_UninstallApp.Visible = True
            ToolStripSeparator__UnderUninstallApp.Visible = True
        End If

        ' This test comes after the colour test, so a portable app never shows Uninstall, whatever
        ' its colour.
        If AppMenuStip.SourceControl.Name.ToString.StartsWith("Chk_Portable") Then
            ToolStrip_UninstallApp.Visible = False
            ToolStripSeparator__UnderUninstallApp.Visible = False
        End If

        ' The key is opened only to be read here. StartupOptions creates it at start.
        Dim regKeyOptions As Microsoft.Win32.RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' Each toggle is set from its stored value: missing or "0" gives the disable caption, and
        ' "1" gives the enable caption. Any other stored text matches none of the three tests, so
        ' the caption stays as the previous opening left it, possibly for another app.
        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, Nothing) Is Nothing Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.disableappicon
        End If
        ' GetValue without a default returns Nothing for a missing value. VB compares Nothing as
        ' an empty string, so the "0" and "1" tests are simply false then.
        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString) = "0" Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.disableappicon
        End If

        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString) = "1" Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_EnableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.Good
        End If
        ' The explanatory tooltip is set only for the disable caption; it is not cleared when a
        ' later opening shows the enable caption.
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp") Then
            ToolStrip_DisableScanningPerApp.ToolTipText = Translate("ToolTip_IfYouDisableScanning")
        End If


        ' Same three-way choice for Manual_Install_, using the silent-install icons.
        If regKeyOptions.GetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString, Nothing) Is Nothing Then
            ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_DisableSilentInstallForThisApp")
            ToolStrip_DisableSilentInstallPerApp.Image = My.Resources.SilientInstall_Disable
        End If
        If regKeyOptions.GetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString) = "0" Then
            ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_DisableSilentInstallForThisApp")
            ToolStrip_DisableSilentInstallPerApp.Image = My.Resources.SilientInstall_Disable
        End If

        If regKeyOptions.GetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString) = "1" Then
            ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_EnableSilentInstallForThisApp")
            ToolStrip_DisableSilentInstallPerApp.Image = My.Resources.SilientInstall_Enable
        End If
        If ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_DisableSilentInstallForThisApp") Then
            ToolStrip_DisableSilentInstallPerApp.ToolTipText = Translate("ToolTip_IfYouDisableSilentInstall")
        End If

        ' Same three-way choice for DisableAutoCheck_; no tooltip is set for this item.
        If regKeyOptions.GetValue("DisableAutoCheck_" & AppMenuStip.SourceControl.Name.ToString, Nothing) Is Nothing Then
            ToolStrip_DisableAutoUpdatePerApp.Text = Translate("ToolTip_DisableAutoUpdateForThisApp")
            ToolStrip_DisableAutoUpdatePerApp.Image = My.Resources.disableappicon
        End If
        If regKeyOptions.GetValue("DisableAutoCheck_" & AppMenuStip.SourceControl.Name.ToString) = "0" Then
            ToolStrip_DisableAutoUpdatePerApp.Text = Translate("ToolTip_DisableAutoUpdateForThisApp")
            ToolStrip_DisableAutoUpdatePerApp.Image = My.Resources.disableappicon
        End If

        If regKeyOptions.GetValue("DisableAutoCheck_" & AppMenuStip.SourceControl.Name.ToString) = "1" Then
            ToolStrip_DisableAutoUpdatePerApp.Text = Translate("ToolTip_EnableAutoUpdateForThisApp")
            ToolStrip_DisableAutoUpdatePerApp.Image = My.Resources.Good
        End If
        ' This test compares against fixed English text. The English tooltip therefore replaces
        ' the translated one only when the translated caption is exactly that text.
        If ToolStrip_DisableScanningPerApp.Text = "Disable scanning for this app" Then
            ToolStrip_DisableScanningPerApp.ToolTipText = "If you disable scanning for this application, it will no longer show whether it is installed, up-to-date, or outdated." & vbNewLine & vbNewLine & "The application will not be listed in the textbox and the checkbox forecolor will remain black and will have a cross through line to let you know scanning is disabled."
        End If

        Dim found As Boolean = False
        Dim appListPath As String = My.Application.Info.DirectoryPath & "\RallaTix.ini"

        Dim appNameToCheck As String = AppMenuStip.SourceControl.Name.ToString

        ' Decides whether the app is already listed in RallaTix.ini next to the executable. If the
        ' file is missing, found stays False.
        If File.Exists(appListPath) Then
            Dim lines As String() = IO.File.ReadAllLines(appListPath)
            For y As Integer = 0 To lines.Length - 1
                ' A line matches when it is the control name as a whole (trimmed, in any case), as
                ' AutoCheckApps reads it. Any line containing ";" anywhere is ignored.
                If lines(y).Trim.ToUpper() = appNameToCheck.ToUpper And Not lines(y).Contains(";") Then
                    ' Every matching line sets found, so several matches give the same result as
                    ' one.
                    found = True
                End If
            Next
            ' The file is written back with the lines just read, so the list keeps all its
            ' entries.
            IO.File.WriteAllLines(appListPath, lines)

        End If
        ' The caption chosen here is what ToolStripmenu_AddToAutoCheckBase_Click compares to
        ' decide between adding and removing.
        If found = True Then
            ToolStripmenu_AddToAutoCheckBase.Text = Translate("ToolStrip_RemoveFromAutoInstall")
        Else
            ToolStripmenu_AddToAutoCheckBase.Text = Translate("ToolStrip_AddToAutoInstall")
        End If
    End Sub

    ''' <summary>
    ''' Uninstalls the app under the menu. One context menu serves every app checkbox; the clicked
    ''' control is identified by its Name and paired with the feed Name the scan matches its
    ''' Uninstall entry by. The item shows only for checkboxes the scan coloured.
    ''' </summary>
    Private Sub ToolStrip_UninstallApp_Click(sender As Object, e As EventArgs) Handles ToolStrip_UninstallApp.Click
        ' Each test is a separate If. Control names on a form are distinct, so at most one call
        ' runs; the two Java checkboxes both map to the same Java8Name. A control name with no
        ' line here does nothing.
        If AppMenuStip.SourceControl.Name = Chk_7Zip.Name Then UninstallApp(SevenZipName)
        If AppMenuStip.SourceControl.Name = Chk_AdobeAir.Name Then UninstallApp(AirName)
        ' This entry passes a literal, and its trailing space is part of the substring DisplayName
        ' must contain.
        If AppMenuStip.SourceControl.Name = Chk_AdobeReader.Name Then UninstallApp("Adobe Reader ")
        If AppMenuStip.SourceControl.Name = Chk_Audacity.Name Then UninstallApp(AudacityName)
        If AppMenuStip.SourceControl.Name = Chk_autohotkey.Name Then UninstallApp(AutoHotkeyName)
        If AppMenuStip.SourceControl.Name = Chk_AVG.Name Then UninstallApp(AVGName)
        If AppMenuStip.SourceControl.Name = Chk_CCleaner.Name Then UninstallApp(CCleanerName)
        If AppMenuStip.SourceControl.Name = Chk_CDBurnerXP.Name Then UninstallApp(CDBurnerXPName)
        If AppMenuStip.SourceControl.Name = Chk_CoreFTP.Name Then UninstallApp(CoreFTPName)
        If AppMenuStip.SourceControl.Name = Chk_CPUZ.Name Then UninstallApp(CPUZName)
        If AppMenuStip.SourceControl.Name = Chk_CPUIDHWMonitor.Name Then UninstallApp(HWMonitorName)
        If AppMenuStip.SourceControl.Name = Chk_DavMail.Name Then UninstallApp(DavMailName)
        If AppMenuStip.SourceControl.Name = Chk_DriverBooster.Name Then UninstallApp(DriverBootserName)
        If AppMenuStip.SourceControl.Name = Chk_EditPadLite.Name Then UninstallApp(EditPadLiteName)
        If AppMenuStip.SourceControl.Name = Chk_EAApp.Name Then UninstallApp(OriginName)
        If AppMenuStip.SourceControl.Name = Chk_eMule.Name Then UninstallApp(eMuleName)
        If AppMenuStip.SourceControl.Name = Chk_Evernote.Name Then UninstallApp(EvernoteName)
        If AppMenuStip.SourceControl.Name = Chk_FileZilla.Name Then UninstallApp(FileZillaName)
        If AppMenuStip.SourceControl.Name = Chk_Foobar2000.Name Then UninstallApp(Foobar2000Name)
        If AppMenuStip.SourceControl.Name = Chk_FoxitReader.Name Then UninstallApp(FoxitReaderName)
        If AppMenuStip.SourceControl.Name = Chk_Gimp.Name Then UninstallApp(GimpName)
        If AppMenuStip.SourceControl.Name = Chk_GlaryUtilities.Name Then UninstallApp(GlaryUtilitiesName)
        If AppMenuStip.SourceControl.Name = Chk_GOMPlayer.Name Then UninstallApp(GOMPlayerName)
        If AppMenuStip.SourceControl.Name = Chk_GoogleChrome.Name Then UninstallApp(ChromeName)
        If AppMenuStip.SourceControl.Name = Chk_GoogleEarth.Name Then UninstallApp(GoogleEarthName)
        If AppMenuStip.SourceControl.Name = Chk_HotspotShield.Name Then UninstallApp(HotspotName)
        If AppMenuStip.SourceControl.Name = Chk_Icloud.Name Then UninstallApp(IcloudName)
        If AppMenuStip.SourceControl.Name = Chk_Imgburn.Name Then UninstallApp(ImgBurnName)
        If AppMenuStip.SourceControl.Name = Chk_IrFanView.Name Then UninstallApp(IrfanViewName)
        If AppMenuStip.SourceControl.Name = Chk_iTunes.Name Then UninstallApp(iTunesName)
        If AppMenuStip.SourceControl.Name = Chk_Java8x86.Name Then UninstallApp(Java8Name)
        If AppMenuStip.SourceControl.Name = Chk_Java8x64.Name Then UninstallApp(Java8Name)
        If AppMenuStip.SourceControl.Name = Chk_jetAudioBasic.Name Then UninstallApp(JetAudioName)
        If AppMenuStip.SourceControl.Name = Chk_KeePass.Name Then UninstallApp(KeePassName)
        If AppMenuStip.SourceControl.Name = Chk_Klite.Name Then UninstallApp(KliteName)
        If AppMenuStip.SourceControl.Name = Chk_LibreOffice.Name Then UninstallApp(LibreOfficeName)
        If AppMenuStip.SourceControl.Name = Chk_Malwarebytes.Name Then UninstallApp(MalwarebytesName)
        If AppMenuStip.SourceControl.Name = Chk_MediaInfo.Name Then UninstallApp(MediaInfoName)
        If AppMenuStip.SourceControl.Name = Chk_WorldWideTelescope.Name Then UninstallApp(WorldWideTelescopeName)
        If AppMenuStip.SourceControl.Name = Chk_MozillaFirefox.Name Then UninstallApp(FirefoxName)
        If AppMenuStip.SourceControl.Name = Chk_Thunderbird.Name Then UninstallApp(ThunderbirdName)
        If AppMenuStip.SourceControl.Name = Chk_MP3Tag.Name Then UninstallApp(Mp3tagName)
        If AppMenuStip.SourceControl.Name = Chk_MPC.Name Then UninstallApp(MPC)
        If AppMenuStip.SourceControl.Name = Chk_NotePad.Name Then UninstallApp(NotepadPlusName)
        If AppMenuStip.SourceControl.Name = chk_NoteTabLight.Name Then UninstallApp(NoteTabLightName)
        If AppMenuStip.SourceControl.Name = Chk_OpenOffice.Name Then UninstallApp(OpenOfficeName)
        If AppMenuStip.SourceControl.Name = Chk_OpenShell.Name Then UninstallApp(ClassicShellName)
        If AppMenuStip.SourceControl.Name = Chk_Opera.Name Then UninstallApp(OperaName)
        If AppMenuStip.SourceControl.Name = Chk_VirtualBox.Name Then UninstallApp(VirtualBoxName)
        If AppMenuStip.SourceControl.Name = Chk_OwnCloud.Name Then UninstallApp(owncloudName)
        If AppMenuStip.SourceControl.Name = Chk_Paint.Name Then UninstallApp(PaintName)
        If AppMenuStip.SourceControl.Name = Chk_PDFedit.Name Then UninstallApp(PdfeditName)
        If AppMenuStip.SourceControl.Name = Chk_PeaZip.Name Then UninstallApp(PeaZipName)
        If AppMenuStip.SourceControl.Name = Chk_Pidgin.Name Then UninstallApp(PidginName)
        If AppMenuStip.SourceControl.Name = Chk_PNotes.Name Then UninstallApp(PNotesName)
        If AppMenuStip.SourceControl.Name = Chk_PotPlayer.Name Then UninstallApp(PotPlayerName)
        If AppMenuStip.SourceControl.Name = Chk_ProcessHacker.Name Then UninstallApp(ProcessHackerName)
        If AppMenuStip.SourceControl.Name = Chk_PureSync.Name Then UninstallApp(PureSyncName)
        If AppMenuStip.SourceControl.Name = Chk_Putty.Name Then UninstallApp(PuTTYName)
        If AppMenuStip.SourceControl.Name = Chk_QBTorrent.Name Then UninstallApp(qBittorrentName)
        If AppMenuStip.SourceControl.Name = Chk_Revo.Name Then UninstallApp(RevoName)
        If AppMenuStip.SourceControl.Name = Chk_SamsungKies.Name Then UninstallApp(SamsungKies3Name)
        If AppMenuStip.SourceControl.Name = Chk_SanBoxie.Name Then UninstallApp(SandboxieName)
        If AppMenuStip.SourceControl.Name = Chk_MSSkype.Name Then UninstallApp(SkypeName)
        If AppMenuStip.SourceControl.Name = Chk_SMPlayer.Name Then UninstallApp(SMPlayerName)
        If AppMenuStip.SourceControl.Name = Chk_SonyPC.Name Then UninstallApp(SonyPCName)
        If AppMenuStip.SourceControl.Name = Chk_Spybot.Name Then UninstallApp(SpybotName)
        If AppMenuStip.SourceControl.Name = Chk_Steam.Name Then UninstallApp(SteamName)
        If AppMenuStip.SourceControl.Name = Chk_SumatraPDF.Name Then UninstallApp(SumatraPDFName)
        If AppMenuStip.SourceControl.Name = Chk_SUPERAntiSpyware.Name Then UninstallApp(SuperAntiSpywareName)
        If AppMenuStip.SourceControl.Name = Chk_TeamSpeak.Name Then UninstallApp(TeamSpeakName)
        If AppMenuStip.SourceControl.Name = Chk_TeamViewer.Name Then UninstallApp(TeamVeiwerName)
        If AppMenuStip.SourceControl.Name = Chk_TeraCopy.Name Then UninstallApp(TeraCopyName)
        If AppMenuStip.SourceControl.Name = Chk_TortoiseSVN.Name Then UninstallApp(TortoiseSVNName)
        If AppMenuStip.SourceControl.Name = Chk_SimpleSystemTweaker.Name Then UninstallApp(SimpleSystemTweakerName)
        If AppMenuStip.SourceControl.Name = Chk_WindowsRepair.Name Then UninstallApp(WindowsRepairName)
        If AppMenuStip.SourceControl.Name = Chk_Uplay.Name Then UninstallApp(UPlayName)
        If AppMenuStip.SourceControl.Name = Chk_Unchecky.Name Then UninstallApp(UncheckyName)
        If AppMenuStip.SourceControl.Name = Chk_VLCPlayer.Name Then UninstallApp(VLCName)
        If AppMenuStip.SourceControl.Name = Chk_WhoCrashed.Name Then UninstallApp(WhoCrashedName)
        If AppMenuStip.SourceControl.Name = Chk_WinAMP.Name Then UninstallApp(WinampName)
        If AppMenuStip.SourceControl.Name = Chk_Winrar.Name Then UninstallApp(WinRARName)
        If AppMenuStip.SourceControl.Name = Chk_WinSCP.Name Then UninstallApp(WinSCPName)
        If AppMenuStip.SourceControl.Name = Chk_WinUAE.Name Then UninstallApp(WinUAEName)
        If AppMenuStip.SourceControl.Name = Chk_Wireshark.Name Then UninstallApp(WireSharkName)
        If AppMenuStip.SourceControl.Name = Chk_WiseRegistryCleaner.Name Then UninstallApp(WiseRegistryCleanerName)
        If AppMenuStip.SourceControl.Name = Chk_Zoner.Name Then UninstallApp(ZonerPhotoName)
        If AppMenuStip.SourceControl.Name = Chk_Atom.Name Then UninstallApp(AtomName)
        If AppMenuStip.SourceControl.Name = Chk_AmazonMusic.Name Then UninstallApp(AmazonMusicName)
        If AppMenuStip.SourceControl.Name = Chk_Brave.Name Then UninstallApp(BraveName)
        If AppMenuStip.SourceControl.Name = Chk_Codeblocks.Name Then UninstallApp(CodeblocksName)
        If AppMenuStip.SourceControl.Name = Chk_Discord.Name Then UninstallApp(DiscordName)
        If AppMenuStip.SourceControl.Name = Chk_Etcher.Name Then UninstallApp(EtcherName)
        If AppMenuStip.SourceControl.Name = Chk_Fiddler.Name Then UninstallApp(FiddlerName)
        If AppMenuStip.SourceControl.Name = Chk_GitHubDesktop.Name Then UninstallApp(GitHubDesktopName)
        If AppMenuStip.SourceControl.Name = Chk_Maxthon.Name Then UninstallApp(MaxthonName)
        If AppMenuStip.SourceControl.Name = Chk_ResilioSync.Name Then UninstallApp(ResilioSyncName)
        If AppMenuStip.SourceControl.Name = Chk_Telegram.Name Then UninstallApp(TelegramName)
        If AppMenuStip.SourceControl.Name = Chk_Viber.Name Then UninstallApp(ViberName)
        If AppMenuStip.SourceControl.Name = Chk_Vivaldi.Name Then UninstallApp(VivaldiName)
        If AppMenuStip.SourceControl.Name = Chk_WhatsApp.Name Then UninstallApp(WhatsAppName)
        If AppMenuStip.SourceControl.Name = Chk_WinDirStat.Name Then UninstallApp(WinDirStatName)
        If AppMenuStip.SourceControl.Name = Chk_WPSOffice.Name Then UninstallApp(WPSOfficeName)
    End Sub

    ''' <summary>
    ''' Runs the uninstall command of the first entry under the Uninstall keys (HKLM, its 32-bit
    ''' view, then HKCU) whose DisplayName contains AppName, as the uninstaller tab runs a selected
    ''' entry: an MsiExec command through msiexec.exe with /X, quietly, waiting for it; any other
    ''' command through Shell.
    ''' </summary>
    Sub UninstallApp(ByVal AppName As String)
        Dim UninstallKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        ' The three keys are searched in this order. OpenSubKey yields Nothing for a missing key,
        ' such as the Wow6432Node path on a 32-bit system, and that key is skipped.
        For Each Key As RegistryKey In {Registry.LocalMachine.OpenSubKey(UninstallKey), Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall"), Registry.CurrentUser.OpenSubKey(UninstallKey)}
            If Key Is Nothing Then Continue For
            For Each SubKey As String In Key.GetSubKeyNames()
                Using Entry As RegistryKey = Key.OpenSubKey(SubKey)
                    ' Contains is case-sensitive and matches anywhere: AppName "Foo" selects a
                    ' DisplayName such as "Foo 2.1 (x64)" but not "foo". Entries without an
                    ' UninstallString are passed over, and the first hit in enumeration order
                    ' wins.
                    If Entry.GetValue("DisplayName", "").ToString.Contains(AppName) AndAlso Entry.GetValue("UninstallString") IsNot Nothing Then
                        Try
                            ' /I is swapped for /X in every command, so "MsiExec.exe /I{code}"
                            ' becomes "MsiExec.exe /X{code}", the remove form. Other commands
                            ' containing "/I" are changed too.
                            Dim Uninstall As String = Entry.GetValue("UninstallString").ToString().Replace("/I", "/X")
                            ' Any command with "Msi" or "msi" anywhere takes this path. The
                            ' executable name is stripped in its three spellings, and the
                            ' remaining arguments are run again through winRoot + "msiexec.exe".
                            If Uninstall.Contains("Msi") = True Or Uninstall.Contains("msi") = True Then
                                Uninstall = Uninstall.Replace("msiexec.exe", "").Replace("Msiexec.exe", "").Replace("MsiExec.exe", "")
                                ' /qb shows only a basic progress UI, and /norestart suppresses a
                                ' reboot at the end.
                                Dim AppUninstall As Process = Process.Start(winRoot + "msiexec.exe", Uninstall + " /qb /norestart")
                                ' Polls every 250 ms and pumps window messages between polls, so
                                ' the form keeps repainting while the uninstaller runs.
                                While Not AppUninstall.HasExited()
                                    Application.DoEvents()
                                    System.Threading.Thread.Sleep(250)
                                End While
                            Else
                                ' Other commands start minimized with focus and are not waited
                                ' for.
                                Shell(Uninstall, AppWinStyle.MinimizedFocus)
                            End If
                        Catch ex As Exception
                            ' A failure to start the command is reported, and the search still
                            ' ends below as if the command had run.
                            MsgBox(String.Format("{0} {1}", Translate("Msg_ErrorExecutingUninstall"), ex.Message), MsgBoxStyle.Exclamation, Translate("Msg_Error"))
                        End Try
                        ' Only the first matching entry is acted on; Using disposes Entry on the
                        ' way out.
                        Key.Close()
                        Exit Sub
                    End If
                End Using
            Next
            ' Reached only when this key had no match; the next key in the list is then tried.
            Key.Close()
        Next
    End Sub

    ''' <summary>
    ''' Adds the app's checkbox name to RallaTix.ini next to the executable, or removes the lines
    ''' that list it when the caption (set by AppMenuStip_Opening) offers removal. AutoCheckApps
    ''' ticks the listed apps that are outdated at the next start.
    ''' </summary>
    Private Sub ToolStripmenu_AddToAutoCheckBase_Click(sender As Object, e As EventArgs) Handles ToolStripmenu_AddToAutoCheckBase.Click
        Dim appListPath As String = My.Application.Info.DirectoryPath & "\RallaTix.ini"
        Dim appName As String = AppMenuStip.SourceControl.Name.ToString
        Dim lines As New List(Of String)
        ' A missing file starts as an empty list, and WriteAllLines below creates the file.
        If File.Exists(appListPath) Then lines.AddRange(IO.File.ReadAllLines(appListPath))
        If ToolStripmenu_AddToAutoCheckBase.Text = Translate("ToolStrip_RemoveFromAutoInstall") Then
            ' Removal uses the same match as the opening handler: the whole trimmed line, in any
            ' case, with no ";". Every line that made the menu show this caption is removed,
            ' duplicates included, while lines containing ";" stay.
            lines.RemoveAll(Function(line) line.Trim.ToUpper() = appName.ToUpper And Not line.Contains(";"))
        Else
            ' Adding appends the name as it stands, such as Chk_X, at the end. The caption offers
            ' adding only when no matching line was found at opening.
            lines.Add(appName)
        End If
        ' The whole list is rewritten on every click.
        IO.File.WriteAllLines(appListPath, lines)
    End Sub

End Class
