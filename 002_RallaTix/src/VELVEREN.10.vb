Imports Microsoft.Win32
Imports System.Security.Principal
Imports System.IO
Imports System.EventArgs
Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form


#Region "Main Panel Swap"


    Private Sub PictureBox19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Scheduler.Click, PictureBox_scheduler.Click
        ' Every Panel directly inside Panel_Main is hidden first, so exactly one view is visible
        ' afterwards. Non-panel children keep their visibility.
        For Each ctrl As Control In Panel_Main.Controls
            If TypeOf ctrl Is Panel Then
                ctrl.Visible = False
            End If
        Next
        Panel_Main_Scheduler.Visible = True
        ' Tab colors: 60,60,60 marks the selected tab, 100,100,100 an idle one, and 85,85,85 a
        ' hovered one (see the About hover handlers).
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
        If My.Computer.FileSystem.FileExists(Environment.GetEnvironmentVariable("SystemRoot") & "\Microsoft.NET\assembly\GAC_MSIL\Microsoft.Win32.TaskScheduler\v4.0_2.5.28.0__0d013ddd5178a2ae\Microsoft.Win32.TaskScheduler.dll") = True Then
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll") Then

            ' This is an exact string match on FileVersion. Any other version in the startup
            ' folder, older or newer, leads to the download prompt, and the download then
            ' overwrites that file.
            If System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll").FileVersion.ToString = "2.5.28.0" Then
                GetScheduleTask()
            Else
                If MsgBox(Translate("Msg_ScheduleFeatureNeedDLL"), vbYesNo, "Additional file needed") = vbYes Then
                    Log("Downloading: " & TaskSchedulerv4Download & " to " & Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                    ' DownloadFileAsync returns before the file is written. The restart message
                    ' can therefore appear while the download is still running. globaldownload
                    ' must already hold a WebClient at this point.
                    globaldownload.DownloadFileAsync(New Uri(TaskSchedulerv4Download), Application.StartupPath & "\Microsoft.Win32.TaskScheduler.dll")
                    MessageBox.Show(Translate("Msg_RestartNeeded"), "Restart RallaTix", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' The scheduler cannot be used until restart, so the view falls back to the
                    ' update status panel and the Apps tab is highlighted instead.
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

            ' Reached when neither the GAC copy nor a copy in the startup folder exists.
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
    ''' Hover tint is applied only to an idle tab (100). A selected tab (60) keeps its color.
    ''' </summary>
    Private Sub PictureBox_Options_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_about.MouseEnter, Label10.MouseEnter
        If PictureBox_about.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_about.BackColor = Color.FromArgb(85, 85, 85)
            Label10.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub
    ''' <summary>
    ''' Only the hover tint (85) is reverted, so leaving a selected tab does not unselect it.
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


        For Each ctrl As Control In Panel_Main.Controls
            If TypeOf ctrl Is Panel Then
                ctrl.Visible = False
            End If
        Next
        Dim currVer As String
        currVer = My.Application.Info.Version.ToString
        If currVer >= RallaTixProVersion Then
            Label_VersionInfo.ForeColor = Color.Green
            Label_VersionInfo.Text = String.Format("{0} {1}", Translate("Msg_YouAreRunningTheLatestVersion"), currVer)
        Else
            Label_VersionInfo.ForeColor = Color.Red
            Label_VersionInfo.Text = String.Format("{0} {1}", Translate("Msg_YouAreNotRunningTheLatestVersion"), currVer)
        End If


        Panel_Main_About.Visible = True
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
    ''' <summary>
    ''' RunWorkerAsync throws InvalidOperationException if the worker is still busy from an earlier
    ''' run.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowOnlyInstalledBackgroundWorker.RunWorkerAsync()
    End Sub
    Private Sub ShowOnlyInstalledBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ShowOnlyInstalledBackgroundWorker.DoWork

    End Sub



    ''' <summary>
    ''' Every JumpTo handler does the same thing: it scrolls the app list back to the top.
    ''' PerformLayout makes the panel apply the new scroll position.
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

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lines = AppsHKLM + AppsHKCU
        MsgBox(lines).ToString()
        Dim linestwo = AppsToInstall
        MsgBox(linestwo).ToString()
    End Sub
    Private Sub toolstrip_disableupdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim regKey As Microsoft.Win32.RegistryKey
        ' OpenSubKey returns Nothing when SOFTWARE\RallaTix\Options is absent. This handler relies
        ' on the key already existing, and SetOptionsRegistry is what creates it.
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' The direction of the toggle comes from the caption AppMenuStip_Opening set. Neither
        ' branch changes that caption, so only one of the two blocks runs per click.
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_EnableScanningForThisApp") Then

            ' Values are the strings "0" and "1" under "Skip_" plus the checkbox name.
            ' AppMenuStip_Opening treats a missing value the same as "0".
            regKey.SetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, "0")
            Dim EnableAppCheckbox As CheckBox = AppMenuStip.SourceControl
            Me.Font = New Font(EnableAppCheckbox.Font, System.Drawing.FontStyle.Regular)
            EnableAppCheckbox.Font = Me.Font
            ' The checkbox is re-ticked only if it currently shows OutdatedColor, meaning an
            ' update is pending.
            If EnableAppCheckbox.ForeColor = OutdatedColor Then
                EnableAppCheckbox.Checked = True
            End If
            AppMenuStip.SourceControl.Tag = "AutoCheck"

        End If
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp") Then

            regKey.SetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, "1")
            Dim DisableCheckbox As CheckBox = AppMenuStip.SourceControl
            Me.Font = New Font(DisableCheckbox.Font, System.Drawing.FontStyle.Strikeout)
            DisableCheckbox.Font = Me.Font
            ' Black plus strikeout is the look of a checkbox whose scanning is off.
            ' AppMenuStip_Opening reads black as "no uninstall entry".
            DisableCheckbox.ForeColor = Color.Black
            DisableCheckbox.Checked = False

            AppMenuStip.SourceControl.Tag = "DisableAppScan"


        End If
    End Sub
    Private Sub toolstrip_disableautocheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_DisableAutoUpdatePerApp.Click

        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' Same caption-driven toggle as the scanning option, stored as "DisableAutoCheck_" plus
        ' the checkbox name.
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
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        If regKey Is Nothing Then
            regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regKey = regKey.CreateSubKey("RallaTix\Options")
        End If
        regKey.SetValue(ValueName, ValueData)
    End Sub
    Private Sub toolstrip_enableupdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' Stored as "Manual_Install_" plus the checkbox name. "1" means install manually, and a
        ' missing value means silent install.
        If ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_DisableSilentInstallForThisApp") Then

            regKey.SetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString, "1")


        End If
        If ToolStrip_DisableSilentInstallPerApp.Text = Translate("ToolTip_EnableSilentInstallForThisApp") Then

            regKey.SetValue("Manual_Install_" & AppMenuStip.SourceControl.Name.ToString, "0")

        End If
    End Sub

    ''' <summary>
    ''' Before the per-app menu shows, its items are fitted to the checkbox that was right-clicked,
    ''' using the name prefix, the fore color and the three registry flags.
    ''' </summary>
    Private Sub AppMenuStip_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

        ' Portable apps are recognised only by the "Chk_Portable" name prefix. They get a reset
        ' item instead of the silent-install option.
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
        ' A black checkbox gets no uninstall item.
        If AppMenuStip.SourceControl.ForeColor = Color.Black Then
            ToolStrip_UninstallApp.Visible = False
            ToolStripSeparator__UnderUninstallApp.Visible = False
        Else
            ToolStrip_UninstallApp.Visible = True
            ToolStripSeparator__UnderUninstallApp.Visible = True
        End If

        ' This check must stay after the fore-color check, because it overrides it and portable
        ' apps never show uninstall.
        If AppMenuStip.SourceControl.Name.ToString.StartsWith("Chk_Portable") Then
            ToolStrip_UninstallApp.Visible = False
            ToolStripSeparator__UnderUninstallApp.Visible = False
        End If

        ' The key is opened only to be read here. If it is missing this returns Nothing, and the
        ' GetValue calls below then fail.
        Dim regKeyOptions As Microsoft.Win32.RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        ' A missing value and "0" both mean scanning is on, so the menu offers to disable it. Only
        ' "1" offers to enable.
        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString, Nothing) Is Nothing Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.disableappicon
        End If
        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString) = "0" Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.disableappicon
        End If

        If regKeyOptions.GetValue("Skip_" & AppMenuStip.SourceControl.Name.ToString) = "1" Then
            ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_EnableScanningForThisApp")
            ToolStrip_DisableScanningPerApp.Image = My.Resources.Good
        End If
        ' The explanatory tooltip is set only while the item offers to disable.
        If ToolStrip_DisableScanningPerApp.Text = Translate("ToolTip_DisableScanningForThisApp") Then
            ToolStrip_DisableScanningPerApp.ToolTipText = Translate("ToolTip_IfYouDisableScanning")
        End If


        ' The same missing, "0" and "1" mapping is used for the manual-install flag.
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

        ' The same missing, "0" and "1" mapping is used for the auto-update flag.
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
        ' This compares against fixed English text, so it matches only when the translated caption
        ' is exactly this string. When it does, it replaces the translated tooltip set above.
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
                ' The match is a case-insensitive substring test on the control name. Any line
                ' containing ";" anywhere is ignored.
                If lines(y).ToUpper().Contains(appNameToCheck.ToUpper) And Not lines(y).Contains(";") Then
                    found = True
                End If
            Next
            IO.File.WriteAllLines(appListPath, lines)

        End If
        ' The caption offers removal when the app is listed and adding when it is not.
        If found = True Then
            ToolStripmenu_AddToAutoCheckBase.Text = Translate("ToolStrip_RemoveFromAutoInstall")
        Else
            ToolStripmenu_AddToAutoCheckBase.Text = Translate("ToolStrip_AddToAutoInstall")
        End If
    End Sub


End Class
