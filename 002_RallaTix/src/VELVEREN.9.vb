' Event handlers for the main form: uninstalling programs picked in ListView_Uninstall, exporting
' that list to CSV, choosing the portable-app and download folders, switching IT cache mode,
' saving window state on close, and the sidebar navigation. The folder choices are kept in the
' form fields PortableAppPath and DownloadPath and written to HKLM\SOFTWARE\RallaTix\Options, then
' reflected back into labels and tooltips. Sidebar state is held only in control BackColor, as
' grey 100 for idle, 85 for hover and 60 for selected. The enter, leave and click handlers test
' and set these exact values, so changing one shade means changing it everywhere.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the uninstall command in column index 3 of each selected row, one row after another,
    ''' with the install switch /I turned into the uninstall switch /X. The replacement is
    ''' case-sensitive, so a lowercase /i is left as it is. A failure on one row shows a message
    ''' box, and the loop then moves on to the next row.
    ''' </summary>
    Private Sub AutoUninstall_Click(sender As Object, e As EventArgs) Handles AutoUninstall.Click
        For Each SelectedApp In ListView_Uninstall.SelectedItems
            Try
                Dim Uninstall As String = SelectedApp.SubItems(3).Text.ToString().Replace("/I", "/X")

                ' Any command containing Msi or msi is rerun through msiexec from winRoot. For
                ' example, "MsiExec.exe /I{id}" becomes "MsiExec.exe /X{id}", then " /X{id}" once
                ' the exe name is stripped, and the arguments become " /X{id} /qb /norestart",
                ' which gives basic progress UI and no automatic reboot.
                If Uninstall.Contains("Msi") = True Or Uninstall.Contains("msi") = True Then
                    'Uninstall String
                    If Uninstall.Contains("Msi") = True Or Uninstall.Contains("msi") = True Then
                        ' Only these three spellings of the executable name are removed; any other
                        ' casing, or a quoted full path, stays in the argument string.
                        Uninstall = Uninstall.ToString().Replace("msiexec.exe", "")
                        Uninstall = Uninstall.ToString().Replace("Msiexec.exe", "")
                        Uninstall = Uninstall.ToString().Replace("MsiExec.exe", "")
                    End If
                    Dim StartInfo As New ProcessStartInfo
                    StartInfo.FileName = winRoot + "msiexec.exe"
                    StartInfo.Arguments = Uninstall + " /qb /norestart"
                    Dim AppUninstall As New Process
                    AppUninstall.EnableRaisingEvents = True
                    AppUninstall.StartInfo = StartInfo
                    AppUninstall.Start()
                    'Wait for process While application run DoEvents / Sleep
                    While Not AppUninstall.HasExited()
                        ' Polling every 250 ms while pumping messages keeps the form responsive,
                        ' and it makes MSI uninstalls run strictly one at a time.
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(250)
                    End While
                    'end While
                Else
                    ' Shell runs the whole string as a command line and returns at once without
                    ' waiting, so non-MSI uninstallers from several selected rows can run at the
                    ' same time.
                    Shell(Uninstall, AppWinStyle.MinimizedFocus)
                End If
            Catch ex As Exception
                MsgBox(String.Format("{0} {1}", Translate("Msg_ErrorExecutingUninstall"), ex.Message), MsgBoxStyle.Exclamation, Translate("Msg_Error"))
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Plain uninstall: the same /I to /X swap as AutoUninstall, but every command goes through
    ''' Shell without waiting and without silent switches, so each uninstaller shows its own UI.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click, Label_Uninstaller_Uninstall.Click, Button_Uninstaller_Uninstall.Click
        For Each SelectedApp In ListView_Uninstall.SelectedItems
            Try
                Shell(SelectedApp.SubItems(3).Text.ToString().Replace("/I", "/X"), AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox(String.Format("{0} {1}", Translate("Msg_ErrorExecutingUninstall"), ex.Message), MsgBoxStyle.Exclamation, Translate("Msg_Error"))
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Writes every row of ListView_Uninstall, with a header line, to a UTF-8 CSV file. When the
    ''' list is empty, no dialog is shown and nothing is written.
    ''' </summary>
    Private Sub CSV_Export_Click(sender As Object, e As EventArgs) Handles Button_Uninstaller_Export.Click, Label_Uninstaller_Export.Click, CSV_Export.Click
        Try
            If ListView_Uninstall.Items.Count > 0 Then
                ' Setup a SaveFileDialog.
                Dim FileDialog1 As New SaveFileDialog()
                FileDialog1.Filter = "CSV Files (*.csv)|*.csv"
                If FileDialog1.ShowDialog() = DialogResult.OK Then
                    ' The separator follows the current culture's list separator, for example ","
                    ' under en-US or ";" in cultures that use a comma as the decimal mark, so the
                    ' file opens in columns in a spreadsheet under the same culture.
                    Dim Delimiter As String = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator
                    ' The False argument overwrites an existing file instead of appending to it.
                    Using writer As New StreamWriter(FileDialog1.FileName, False, System.Text.Encoding.UTF8)
                        ' Add the column headers.
                        Try
                            Dim s As String = String.Join(Delimiter, ListView_Uninstall.Columns.ToListOfString)
                            writer.WriteLine(s)
                        Catch ex As Exception
                            Log(String.Format("Unable to write the column headers of the CSV file: {0}", ex.Message))
                        End Try
                        ' Add a line for each row.

                        For r As Integer = 0 To ListView_Uninstall.Items.Count - 1
                            Try
                                ' A field containing the separator or a double quote is wrapped in
                                ' quotes, with inner quotes doubled: a"b becomes "a""b". When a
                                ' row fails, it is logged and skipped, and the rest are still
                                ' written.
                                Dim s As String = String.Join(Delimiter, ListView_Uninstall.Items(r).SubItems.ToListOfString.Select(Function(v) If(v.Contains(Delimiter) OrElse v.Contains(""""), """" & v.Replace("""", """""") & """", v)))
                                writer.WriteLine(s)
                            Catch ex As Exception
                                Log(String.Format("Unable to write a line to the CSV file: {0}", ex.Message))
                            End Try
                        Next r
                    End Using
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Sorry, we were unable to save the CSV file. {0}", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Left click lets the user pick the portable-app folder and saves it. Right click opens the
    ''' current folder in Explorer. The literal "NotSet" marks a path that has not been configured.
    ''' </summary>
    Private Sub PictureBox16_MouseDown(sender As Object, e As MouseEventArgs) Handles PctBxPortableApps.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If PortableAppPath <> "NotSet" Then
                Try
                    ' The folder is created first so that the browser can open with it
                    ' preselected; if creation fails, it is only logged and the dialog still
                    ' opens.
                    If Not My.Computer.FileSystem.DirectoryExists(PortableAppPath) Then
                        My.Computer.FileSystem.CreateDirectory(PortableAppPath)
                    End If
                Catch ex As Exception
                    Log(String.Format("Cannot create {0}. {1}", PortableAppPath, ex.Message))
                End Try

                If IO.Directory.Exists(PortableAppPath) Then
                    FolderBrowser.SelectedPath = PortableAppPath
                End If
            End If
            ' On Cancel nothing is saved.
            If FolderBrowser.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso My.Computer.FileSystem.DirectoryExists(FolderBrowser.SelectedPath) Then
                ' Picking the same folder again writes nothing and shows no message.
                If FolderBrowser.SelectedPath <> PortableAppPath Then
                    Dim PortableRegKey As Microsoft.Win32.RegistryKey
                    ' The key is opened writable and created if it is missing, so the first save
                    ' works on a machine with no options key yet.
                    PortableRegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
                    If PortableRegKey Is Nothing Then
                        PortableRegKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                    End If
                    PortableAppPath = FolderBrowser.SelectedPath
                    PortableRegKey.SetValue("PortableAppPath", PortableAppPath)
                    PortableRegKey.Close()
                    MsgBox(String.Format("{0} {1}", Translate("Msg_PortableAppDownloadPathSetTo"), PortableAppPath), MsgBoxStyle.Information)
                    ' All three tooltips embed the path, so each one is rebuilt after a change.
                    ToolTip2.SetToolTip(PctBxPortableApps, String.Format("{0} {1}{2}{3}{4}{5}{6}{7}", Translate("ToolTip_PortableAppDownloadPath"), PortableAppPath, vbNewLine, vbNewLine, Translate("ToolTip_YouCanOpenPortableAppFolder"), vbNewLine, vbNewLine, Translate("ToolTip_YouCanChangePortableAppFolder")))
                    ToolTip2.SetToolTip(Lbl_PortableSoftwareHeader, String.Format("{0}{1}{2}{3}{4}{5}{6} {7}", Translate("ToolTip_PortableAppVersionCheck"), vbNewLine, vbNewLine, Translate("ToolTip_YouCanClearInstallHistory"), vbNewLine, vbNewLine, Translate("ToolTip_CurrentPortabelAppDownloadPath"), PortableAppPath))
                    ToolTip2.SetToolTip(PctBxPorableApps, String.Format("{0}{1}{2}{3}{4}{5}{6} {7}", Translate("ToolTip_PortableAppVersionCheck"), vbNewLine, vbNewLine, Translate("ToolTip_YouCanClearInstallHistory"), vbNewLine, vbNewLine, Translate("ToolTip_CurrentPortabelAppDownloadPath"), PortableAppPath))
                End If
            End If
        End If
        ' Unlike the left-click branch, creating the folder here is not inside a Try, so a failure
        ' raises out of the handler.
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso PortableAppPath <> "NotSet" Then
            If Not My.Computer.FileSystem.DirectoryExists(PortableAppPath) Then
                My.Computer.FileSystem.CreateDirectory(PortableAppPath)
            End If
            Process.Start("explorer.exe", PortableAppPath)
        End If
    End Sub

    ''' <summary>
    ''' Removes the registry marker for AppName under RallaTixPortableApps, then unchecks AppCheck
    ''' and resets its colour to black. If no such key exists, nothing changes, including the
    ''' checkbox.
    ''' </summary>
    Public Sub DeletePortableAppKey(ByVal AppName As String, ByVal AppCheck As CheckBox)
        Dim PortableAppKey As Microsoft.Win32.RegistryKey
        PortableAppKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps\" & AppName, True)
        If PortableAppKey IsNot Nothing Then
            ' The handle is closed before DeleteSubKey. DeleteSubKey throws if the key has subkeys
            ' of its own.
            PortableAppKey.Close()
            Registry.LocalMachine.DeleteSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\RallaTixPortableApps\" & AppName)
            AppCheck.Checked = False
            AppCheck.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Left click picks a new download cache folder and saves it to the registry. Right click opens
    ''' the folder in Explorer, creating it first if needed.
    ''' </summary>
    Private Sub PictureBox_Options_DownloadPath_MouseDown(sender As Object, e As MouseEventArgs) Handles Chk_Options_DownloadPathChange.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim PreviousDownloadPath As String = DownloadPath
            FolderBrowser.SelectedPath = DownloadPath.ToString()
            ' The dialog result is ignored. On Cancel, SelectedPath keeps the DownloadPath preset
            ' above, so the inequality check below stops any save.
            FolderBrowser.ShowDialog()
            If My.Computer.FileSystem.DirectoryExists(FolderBrowser.SelectedPath) Then
                If FolderBrowser.SelectedPath <> DownloadPath Then
                    Dim RegKey As Microsoft.Win32.RegistryKey
                    RegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
                    If RegKey Is Nothing Then
                        RegKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                    End If
                    DownloadPath = FolderBrowser.SelectedPath
                    RegKey.SetValue("DownloadPath", DownloadPath)
                    RegKey.Close()
                    MsgBox(String.Format("{0} {1} {2}: {3}", Translate("Msg_DownloadPathSetTo"), DownloadPath, Translate("from"), PreviousDownloadPath), MsgBoxStyle.Information)
                    Chk_Options_DownloadPathChange.Text = String.Format("{0}: {1}", Translate("Cache"), DownloadPath)
                    SetToolTips()
                End If
            Else
                ' The selected folder does not exist, so the label is simply refreshed with the
                ' unchanged DownloadPath.
                Chk_Options_DownloadPathChange.Text = String.Format("{0}: {1}", Translate("Cache"), DownloadPath)
            End If
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If Not My.Computer.FileSystem.DirectoryExists(DownloadPath) Then
                My.Computer.FileSystem.CreateDirectory(DownloadPath)
            End If
            Process.Start("explorer.exe", DownloadPath)
        End If
    End Sub
    ''' <summary>
    ''' Checking the box points DownloadPath at a RallaTixITProCache folder beside the executable,
    ''' persists it, forces "don't delete installers" on and locks both related options. Unchecking
    ''' is refused while that folder still exists.
    ''' </summary>
    Private Sub CHK_ITCacheMode_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Options_ITCacheMode.CheckedChanged
        Dim PMPCITProCache As String = Application.StartupPath & "\RallaTixITProCache"
        If Chk_Options_ITCacheMode.CheckState = CheckState.Checked Then
            My.Computer.FileSystem.CreateDirectory(PMPCITProCache)
            DownloadPath = PMPCITProCache
            Dim RegKey As Microsoft.Win32.RegistryKey
            RegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
            If RegKey Is Nothing Then
                RegKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
            End If
            RegKey.SetValue("DownloadPath", DownloadPath)
            RegKey.Close()
            ' ITCacheFirstCheckDone is 1 except during the forced re-check further down, so the
            ' info box is suppressed when this handler runs because of that re-check.
            If ITCacheFirstCheckDone = 1 Then
                MsgBox(Translate("ToolTip_ItProCacheEnabled"), MsgBoxStyle.Information, "RallaTix IT Pro Caching")
            End If
            ' The label shows a fixed relative path here, not the full DownloadPath set above.
            Chk_Options_DownloadPathChange.Text = "Cache: .\RallaTixITProCache"
            Chk_Options_ITCacheMode.CheckState = CheckState.Checked
            ' Cached installers must survive, which is why deletion on close is forced off and its
            ' checkbox disabled.
            Chk_Options_DontDeleteAppInstallers.CheckState = CheckState.Checked
            Chk_Options_DownloadPathChange.Enabled = False
            Chk_Options_DontDeleteAppInstallers.Enabled = False
            SetToolTips()
        Else
            If My.Computer.FileSystem.DirectoryExists(PMPCITProCache) Then
                MsgBox(String.Format("{0} {1} {2}", Translate("ToolTip_DisableItProCache1"), PMPCITProCache, Translate("ToolTip_DisableItProCache2")), MsgBoxStyle.Information, "RallaTix IT Pro Caching")
                ITCacheFirstCheckDone = 0
                ' The flag is set to 0 around this assignment so that the nested CheckedChanged it
                ' raises takes the checked branch without showing the enabled message again; the
                ' box therefore stays checked.
                Chk_Options_ITCacheMode.CheckState = CheckState.Checked
                ITCacheFirstCheckDone = 1
            Else
                ' With the folder gone, the default download folder and the two options come back.
                Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options").DeleteValue("DownloadPath", False)
                ' Mid is 1-based, so the first three characters of the system folder give the
                ' drive root: "C:\Windows\system32" yields "C:\", and the path becomes
                ' "C:\RallaTixUpdates".
                DownloadPath = Mid(System.Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) + "RallaTixUpdates"
                Chk_Options_DownloadPathChange.Text = String.Format("{0}: {1}", Translate("Cache"), DownloadPath)
                Chk_Options_DownloadPathChange.Enabled = True
                Chk_Options_DontDeleteAppInstallers.Enabled = True
                SetToolTips()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the window size and position, clears the download and temp folders, and optionally
    ''' hides to the tray in place of closing.
    ''' </summary>
    Private Sub VELVEREN_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.CustomClientSize = Me.Size
            My.Settings.Location = Me.Location
        Else
            ' When the window is minimized or maximized, RestoreBounds gives the normal-state size
            ' and position, so the next start opens with a normal window.
            My.Settings.CustomClientSize = Me.RestoreBounds.Size
            My.Settings.Location = Me.RestoreBounds.Location
        End If
        ' Mono saves a setting that was not assigned in this run as an empty value, so the colours
        ' are assigned their own values before the save.
        My.Settings.CustomUpdatedAppColor = My.Settings.CustomUpdatedAppColor
        My.Settings.CustomOutdatedAppColor = My.Settings.CustomOutdatedAppColor
        My.Settings.AppPanelBackcolor = My.Settings.AppPanelBackcolor
        My.Settings.Save()
        ' Only the fixed C:\RallaTixUpdates folder is removed, and any error is swallowed. A
        ' custom DownloadPath, or the IT Pro cache, is never deleted here.
        If System.IO.Directory.Exists("C:\RallaTixUpdates") Then
            Try
                If Chk_Options_DontDeleteAppInstallers.Checked = False Then
                    System.IO.Directory.Delete("C:\RallaTixUpdates", True)
                End If
            Catch
            End Try
        End If
        FileSystemUtil.DeleteFolderContent(TempFolder)
        ' Everything above still runs when the close is cancelled, so settings are saved and
        ' folders are cleared even when the window only goes to the tray.
        If Chk_Options_MinimizeToTrayWhenClosed.Checked Then
            SysTray.Icon = Me.Icon
            Me.Hide()
            SysTray.Visible = True
            ' Cancelling the close keeps the process and form alive; the tray icon becomes the way
            ' back.
            e.Cancel = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        If ColorDialogUpdatedApps.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BackColor = ColorDialogUpdatedApps.Color
            MsgBox(ColorDialogUpdatedApps.Color.ToArgb())
        End If
    End Sub
    ''' <summary>
    ''' Any part of the main-software header toggles the panel's visibility.
    ''' </summary>
    Private Sub HeaderMainSoftware_Click(sender As Object, e As EventArgs) Handles Lbl_MainAppsHeader.Click, Panel_MainSoftwareHeader.Click, PctBxExpandMainApps.Click, ChkBxCollapseMainSoftware.Click
        If Panel_MainApps.Visible = True Then
            Panel_MainApps.Visible = False
        Else
            Panel_MainApps.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same toggle for the portable-software panel.
    ''' </summary>
    Private Sub HeaderPortableSoftware_Click(sender As Object, e As EventArgs) Handles Lbl_PortableSoftwareHeader.Click, Panel_PortableSoftwareHeader.Click, PctBxExpandPortableApps.Click, ChkBxCollapsePortableSoftware.Click
        If Panel_PortableApps.Visible = True Then
            Panel_PortableApps.Visible = False
        Else
            Panel_PortableApps.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hover highlight applies only from the idle shade, so a selected item at 60 keeps its darker
    ''' colour.
    ''' </summary>
    Private Sub PictureBox_Options_Enter11(sender As Object, e As EventArgs) Handles Label_Options.MouseEnter, PictureBox_Options.MouseEnter
        If PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_Options.BackColor = Color.FromArgb(85, 85, 85)
            Label_Options.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub

    ''' <summary>
    ''' Restores idle only from the hover shade, which again leaves the selected item unchanged.
    ''' </summary>
    Private Sub PictureBox_Options_Leave11(sender As Object, e As EventArgs) Handles Label_Options.MouseLeave, PictureBox_Options.MouseLeave
        If PictureBox_Options.BackColor = Color.FromArgb(85, 85, 85) Then
            PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100)
            Label_Options.BackColor = Color.FromArgb(100, 100, 100)
        End If
    End Sub

    ''' <summary>
    ''' Selects Options: marks it with the 60 shade, hides every Panel directly inside Panel_Main,
    ''' then shows the options panel and resets all other sidebar items to idle.
    ''' </summary>
    Private Sub PictureBox15_MouseEnter(sender As Object, e As EventArgs) Handles Label_Options.Click, PictureBox_Options.Click
        PictureBox_Options.BackColor = Color.FromArgb(60, 60, 60)
        Label_Options.BackColor = Color.FromArgb(60, 60, 60)
        ' Only direct children of Panel_Main are hidden; a non-Panel child keeps its visibility.
        For Each ctl As Control In Panel_Main.Controls
            If TypeOf ctl Is Panel Then
                ctl.Visible = False
            End If
        Next
        Panel_Main_Options.Visible = True
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        Label_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
        Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_about.BackColor = Color.FromArgb(100, 100, 100)
        Label10.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub PictureBox_Options_Enter5(sender As Object, e As EventArgs) Handles Label_Apps.MouseEnter, PictureBox_Apps.MouseEnter
        If PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_Apps.BackColor = Color.FromArgb(85, 85, 85)
            Label_Apps.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub

    Private Sub PictureBox_Options_Leave5(sender As Object, e As EventArgs) Handles Label_Apps.MouseLeave, PictureBox_Apps.MouseLeave
        If PictureBox_Apps.BackColor = Color.FromArgb(85, 85, 85) Then
            PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
            Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        End If
    End Sub

    ''' <summary>
    ''' Selects the Apps view the same way and shows Panel_Main_UpdateStatus.
    ''' </summary>
    Private Sub PictureBox17_MouseEnter(sender As Object, e As EventArgs) Handles Label_Apps.Click, PictureBox_Apps.Click
        PictureBox_Apps.BackColor = Color.FromArgb(60, 60, 60)
        Label_Apps.BackColor = Color.FromArgb(60, 60, 60)
        For Each ctl As Control In Panel_Main.Controls
            If TypeOf ctl Is Panel Then
                ctl.Visible = False
            End If
        Next
        Panel_Main_UpdateStatus.Visible = True
        PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100)
        Label_Options.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        Label_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
        Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_about.BackColor = Color.FromArgb(100, 100, 100)
        Label10.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub PictureBox_Options_Enter1(sender As Object, e As EventArgs) Handles Label_Uninstaller.MouseEnter, PictureBox_Uninstaller.MouseEnter
        If PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_Uninstaller.BackColor = Color.FromArgb(85, 85, 85)
            Label_Uninstaller.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub

    Private Sub PictureBox_Options_Leave1(sender As Object, e As EventArgs) Handles Label_Uninstaller.MouseLeave, PictureBox_Uninstaller.MouseLeave
        If PictureBox_Uninstaller.BackColor = Color.FromArgb(85, 85, 85) Then
            PictureBox_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
            Label_Uninstaller.BackColor = Color.FromArgb(100, 100, 100)
        End If
    End Sub

    ''' <summary>
    ''' Selects the Uninstaller view and rebuilds the program list each time the view is opened.
    ''' </summary>
    Private Sub PictureBox18_MouseEnter(sender As Object, e As EventArgs) Handles Label_Uninstaller.Click, PictureBox_Uninstaller.Click
        PictureBox_Uninstaller.BackColor = Color.FromArgb(60, 60, 60)
        Label_Uninstaller.BackColor = Color.FromArgb(60, 60, 60)
        UninstallViewShown = True
        For Each ctl As Control In Panel_Main.Controls
            If TypeOf ctl Is Panel Then
                ctl.Visible = False
            End If
        Next
        ListView_Uninstall.Items.Clear()
        ListView_Uninstall.ContextMenuStrip = ProgramMenuStrip
        ListView_Uninstall.Show()
        ' ListView.Clear removes the columns as well as the items, so both are empty before
        ' ListPrograms runs.
        ListView_Uninstall.Clear()
        ListPrograms()
        Panel_Main_Uninstaller.Visible = True
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Options.BackColor = Color.FromArgb(100, 100, 100)
        Label_Options.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_Apps.BackColor = Color.FromArgb(100, 100, 100)
        Label_Apps.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
        Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
        PictureBox_about.BackColor = Color.FromArgb(100, 100, 100)
        Label10.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    ''' <summary>
    ''' Hover highlight for the scheduler item, under the same idle-only rule.
    ''' </summary>
    Private Sub PictureBox_Options_Enter3(sender As Object, e As EventArgs) Handles Label_Scheduler.MouseEnter, PictureBox_scheduler.MouseEnter
        If PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100) Then
            PictureBox_scheduler.BackColor = Color.FromArgb(85, 85, 85)
            Label_Scheduler.BackColor = Color.FromArgb(85, 85, 85)
        End If
    End Sub

    ''' <summary>
    ''' Returns the scheduler item from hover to idle, leaving it untouched when it is selected.
    ''' </summary>
    Private Sub PictureBox_Options_Leave3(sender As Object, e As EventArgs) Handles Label_Scheduler.MouseLeave, PictureBox_scheduler.MouseLeave
        If PictureBox_scheduler.BackColor = Color.FromArgb(85, 85, 85) Then
            PictureBox_scheduler.BackColor = Color.FromArgb(100, 100, 100)
            Label_Scheduler.BackColor = Color.FromArgb(100, 100, 100)
        End If
    End Sub

End Class
