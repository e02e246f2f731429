' Event handlers and helpers of the main form that show app status colors, store display and log
' options, and run a few update-time tasks. Checkbox fore colors act as the shared state:
' UpdatedColor and OutdatedColor mark each app's status. The listing, header-coloring and
' auto-collapse routines all read those colors back from the panels in FlowLayoutPanel_AppsMain.
' Option handlers save choices to My.Settings or the registry, and they update the shared color
' and log-path variables so later drawing and logging use them. Translate resolves message keys,
' and DownloadLanguageDLL fetches the satellite resource file for the current culture's language.
Imports System.Threading
Imports System.Text
Imports System.Net
Imports System.IO
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler
Imports RallaTix.FunctionsLogging
Imports RallaTix.FunctionsMisc
Imports RallaTix.FunctionsPending
Imports RallaTix.Variables
Imports System.Runtime.InteropServices
Imports Restart_Manager
Imports System.Runtime


Partial Public Class VELVEREN
    Inherits Form

    ''' <summary>
    ''' Builds one text from two passes over the app panels and shows it in a message box. The first
    ''' pass lists checkboxes whose fore color equals UpdatedColor, and the second lists those equal
    ''' to OutdatedColor. A checkbox in any other color appears in neither list. Each pass skips
    ''' panels whose Text contains "Header", and each name goes on its own line under a translated
    ''' heading.
    ''' </summary>
    Private Sub UpdatesInstalledIcon_Click(sender As Object, e As EventArgs) Handles UpdatesInstalledText.Click, UpdatesInstalledIcon.Click
        Dim AppList As String = ""
        AppList = String.Format("{0}:{1}{2}", Translate("Msg_FollowingAppsUpToDate"), vbNewLine, vbNewLine)
        For Each MainAppsGroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            If TypeOf MainAppsGroupBox Is Panel AndAlso Not MainAppsGroupBox.Text.Contains("Header") Then
                For Each CheckBt In MainAppsGroupBox.Controls
                    If TypeOf CheckBt Is CheckBox Then
                        If DirectCast(CheckBt, CheckBox).ForeColor = UpdatedColor Then AppList = AppList & DirectCast(CheckBt, CheckBox).Text & vbNewLine
                    End If
                Next
            End If
        Next
        ' Adds two blank lines after the up-to-date names, then the outdated heading. If no app
        ' matched the first pass, the two headings sit one above the other.
        AppList = String.Format("{0}{1}{2}{3}:{4}{5}", AppList, vbNewLine, vbNewLine, Translate("Msg_FollowingAppsOutdated"), vbNewLine, vbNewLine)
        For Each MainAppsGroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            If TypeOf MainAppsGroupBox Is Panel AndAlso Not MainAppsGroupBox.Text.Contains("Header") Then
                For Each CheckBt In MainAppsGroupBox.Controls
                    If TypeOf CheckBt Is CheckBox Then
                        If DirectCast(CheckBt, CheckBox).ForeColor = OutdatedColor Then AppList = AppList & DirectCast(CheckBt, CheckBox).Text & vbNewLine
                    End If
                Next
            End If
        Next
        MessageBox.Show(AppList, "Apps to Install", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' A left click picks a new log folder and a right click opens the current one in Explorer. The
    ''' two buttons are tested separately, so any other button does nothing.
    ''' </summary>
    Private Sub CheckBox7_MouseDown(sender As Object, e As MouseEventArgs) Handles Chk_Options_LogSaveFolder.MouseDown
        If e.Button = MouseButtons.Left Then
            Dim OldLogPath As String = RallaTixLogFolder
            FolderBrowser.SelectedPath = RallaTixLogFolder.ToString
            FolderBrowser.ShowDialog()
            ' The dialog result is not read; only the selected path decides. A path that doesn't
            ' exist goes to the Else branch, which only refreshes the label. The dialog starts at
            ' the current folder, so keeping it matches RallaTixLogFolder and changes nothing.
            If My.Computer.FileSystem.DirectoryExists(FolderBrowser.SelectedPath) Then
                If Not FolderBrowser.SelectedPath = RallaTixLogFolder Then
                    ' Opens the Options key writable, or creates it under HKLM when it is absent,
                    ' so LogPath is stored for the whole machine.
                    Dim RegistrySubKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
                    If RegistrySubKey Is Nothing Then
                        RegistrySubKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
                    End If
                    RallaTixLogFolder = FolderBrowser.SelectedPath
                    RegistrySubKey.SetValue("LogPath", RallaTixLogFolder)
                    ' Ticked, the box keeps LogPath when the options are saved.
                    Chk_Options_LogSaveFolder.Checked = True
                    MsgBox(String.Format("{0}: {1} {2}: {3}", Translate("Msg_LogPathSetTo"), RallaTixLogFolder, Translate("from"), OldLogPath), MsgBoxStyle.Information)
                    Chk_Options_LogSaveFolder.Text = "Path: " & RallaTixLogFolder
                    ' Only later log writes use the new file. An existing log is not moved, and
                    ' the name becomes RallaTix-<computer name>.log when that option is ticked.
                    RallaTixLogFile = RallaTixLogFolder & "\RallaTix.log"
                    If Chk_Options_AppendComputerNameToLog.Checked Then RallaTixLogFile = RallaTixLogFolder & "\RallaTix-" & My.Computer.Name.ToString & ".log"
                End If
            Else
                Chk_Options_LogSaveFolder.Text = "Path: " & RallaTixLogFolder
            End If
        End If
        If e.Button = MouseButtons.Right Then
            ' Creates the folder first, so Explorer can open it even when it does not exist yet.
            If Not My.Computer.FileSystem.DirectoryExists(RallaTixLogFolder) Then My.Computer.FileSystem.CreateDirectory(RallaTixLogFolder)
            Process.Start("explorer.exe", RallaTixLogFolder)
        End If
    End Sub

    Private Sub ListView_Uninstall_Resize(sender As Object, e As EventArgs) Handles ListView_Uninstall.Resize
        ' On Error Resume Next lets a resize before the columns exist pass silently, and the flag
        ' limits the resizing to times when the uninstall view is shown.
        On Error Resume Next
        If UninstallViewShown = True Then
            ' Columns take fixed fractions of the list width. For example, 600 px gives 200, 120,
            ' 150 and 100 for columns 0, 1, 2 and 4, and column 3 keeps its own width. Uneven
            ' results are rounded to whole pixels.
            ListView_Uninstall.Columns(0).Width = ListView_Uninstall.Width / 3
            ListView_Uninstall.Columns(1).Width = ListView_Uninstall.Width / 5
            ListView_Uninstall.Columns(2).Width = ListView_Uninstall.Width / 4
            ListView_Uninstall.Columns(4).Width = ListView_Uninstall.Width / 6
        End If
    End Sub

    ''' <summary>
    ''' Finds the portable app whose checkbox the context menu was opened on by comparing control
    ''' names, then calls DeletePortableAppKey with that app's name constant and checkbox. The chain
    ''' has no Else and no exit, so every line is tested. A control that matches none of them
    ''' deletes nothing.
    ''' </summary>
    Private Sub ToolStrip_PortableAppReset_Click(sender As Object, e As EventArgs) Handles ToolStrip_PortableAppReset.Click
        If AppMenuStip.SourceControl.Name = Chk_PortableAdwCleaner.Name Then DeletePortableAppKey(AdwCleanerNamePortable, Chk_PortableAdwCleaner)
        If AppMenuStip.SourceControl.Name = Chk_PortableComboFix.Name Then DeletePortableAppKey(ComboFixNamePortable, Chk_PortableComboFix)
        If AppMenuStip.SourceControl.Name = Chk_PortableDOSBox.Name Then DeletePortableAppKey(DOSBoxNamePortable, Chk_PortableDOSBox)
        If AppMenuStip.SourceControl.Name = Chk_PortableGPUZ.Name Then DeletePortableAppKey(GPUZNamePortable, Chk_PortableGPUZ)
        If AppMenuStip.SourceControl.Name = Chk_PortableRogueKillerx86.Name Then DeletePortableAppKey(RogueKillerx86NamePortable, Chk_PortableRogueKillerx86)
        If AppMenuStip.SourceControl.Name = Chk_PortableRogueKillerx64.Name Then DeletePortableAppKey(RogueKillerx64NamePortable, Chk_PortableRogueKillerx64)
        If AppMenuStip.SourceControl.Name = Chk_PortableSpeedyFox.Name Then DeletePortableAppKey(SpeedyFoxNamePortable, Chk_PortableSpeedyFox)
        If AppMenuStip.SourceControl.Name = Chk_PortableSubtitleWorkshop.Name Then DeletePortableAppKey(SubtitleWorkshopNamePortable, Chk_PortableSubtitleWorkshop)
        If AppMenuStip.SourceControl.Name = Chk_PortableDDU.Name Then DeletePortableAppKey(DDUNamePortable, Chk_PortableDDU)
        If AppMenuStip.SourceControl.Name = Chk_PortableKasperskyTDSSKiller.Name Then DeletePortableAppKey(TDSSKillerNamePortable, Chk_PortableKasperskyTDSSKiller)
        If AppMenuStip.SourceControl.Name = Chk_PortableRKill.Name Then DeletePortableAppKey(RKillNamePortable, Chk_PortableRKill)
        If AppMenuStip.SourceControl.Name = Chk_PortableSysinternalsSuite.Name Then DeletePortableAppKey(SysinternalsSuiteNamePortable, Chk_PortableSysinternalsSuite)
        If AppMenuStip.SourceControl.Name = Chk_PortableTorBrowser.Name Then DeletePortableAppKey(TorBrowserNamePortable, Chk_PortableTorBrowser)
        If AppMenuStip.SourceControl.Name = Chk_PortableUltimateWindowsTweaker.Name Then DeletePortableAppKey(UltimateWindowsTweakerNamePortable, Chk_PortableUltimateWindowsTweaker)
        If AppMenuStip.SourceControl.Name = Chk_PortableWindowsRepair.Name Then DeletePortableAppKey(WindowsRepairNamePortable, Chk_PortableWindowsRepair)
        If AppMenuStip.SourceControl.Name = Chk_PortableOOShutUp.Name Then DeletePortableAppKey(OOShutUpNamePortable, Chk_PortableOOShutUp)
        If AppMenuStip.SourceControl.Name = Chk_PortableWindowsUpdateMiniTool.Name Then DeletePortableAppKey(WindowsUpdateMiniToolNamePortable, Chk_PortableWindowsUpdateMiniTool)
        If AppMenuStip.SourceControl.Name = Chk_PortableWSUSOfflineUpdates.Name Then DeletePortableAppKey(WSUSOfflineUpdatesNamePortable, Chk_PortableWSUSOfflineUpdates)
        If AppMenuStip.SourceControl.Name = Chk_PortableASSSDBenchmark.Name Then DeletePortableAppKey(ASSSDBenchmarkNamePortable, Chk_PortableASSSDBenchmark)
        If AppMenuStip.SourceControl.Name = Chk_PortableDesktopOK.Name Then DeletePortableAppKey(DesktopOKNamePortable, Chk_PortableDesktopOK)
        If AppMenuStip.SourceControl.Name = Chk_PortableDesktopOKx64.Name Then DeletePortableAppKey(DesktopOKx64NamePortable, Chk_PortableDesktopOKx64)
        If AppMenuStip.SourceControl.Name = Chk_PortableDShutdown.Name Then DeletePortableAppKey(DShutdownNamePortable, Chk_PortableDShutdown)
        If AppMenuStip.SourceControl.Name = Chk_PortableRufus.Name Then DeletePortableAppKey(RufusNamePortable, Chk_PortableRufus)
        If AppMenuStip.SourceControl.Name = Chk_PortableAnyDeskPortable.Name Then DeletePortableAppKey(AnyDeskNamePortable, Chk_PortableAnyDeskPortable)
        If AppMenuStip.SourceControl.Name = Chk_PortableAeroAdmin.Name Then DeletePortableAppKey(AeroAdminNamePortable, Chk_PortableAeroAdmin)
        If AppMenuStip.SourceControl.Name = Chk_PortableCCleaner.Name Then DeletePortableAppKey(CCleanerNamePortable, Chk_PortableCCleaner)
        If AppMenuStip.SourceControl.Name = Chk_PortableDefraggler.Name Then DeletePortableAppKey(DefragglerNamePortable, Chk_PortableDefraggler)
        If AppMenuStip.SourceControl.Name = Chk_PortableGeekUninstaller.Name Then DeletePortableAppKey(GeekUninstallerNamePortable, Chk_PortableGeekUninstaller)
        If AppMenuStip.SourceControl.Name = Chk_PortableInSpectre.Name Then DeletePortableAppKey(InSpectreNamePortable, Chk_PortableInSpectre)
        If AppMenuStip.SourceControl.Name = Chk_PortableRecuva.Name Then DeletePortableAppKey(RecuvaNamePortable, Chk_PortableRecuva)
        If AppMenuStip.SourceControl.Name = Chk_PortableSpeccy.Name Then DeletePortableAppKey(SpeccyNamePortable, Chk_PortableSpeccy)
        If AppMenuStip.SourceControl.Name = Chk_PortableBitdefenderUSB.Name Then DeletePortableAppKey(BitdefenderUSBNamePortable, Chk_PortableBitdefenderUSB)
        ' Shown after the chain in every case, including when nothing matched, and names the
        ' control by its visible text.
        MsgBox(String.Format("{0}: {1}", Translate("Msg_DeletedInstallInfo"), AppMenuStip.SourceControl.Text), MsgBoxStyle.Information, "RallaTix Updater")
    End Sub

    ''' <summary>
    ''' Handles Click, which fires after the checkbox has already toggled, so Checked is the new
    ''' state. Ticking asks for a color: OK applies it to the checkbox, to the shared UpdatedColor
    ''' used by the status checks, and to the saved settings. Cancel unticks the box again, which
    ''' does not raise Click. Unticking saves green as the setting and the checkbox color;
    ''' UpdatedColor itself is not changed in this method.
    ''' </summary>
    Private Sub Chk_Options_UpdatedAppColor_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Options_UpdatedAppColor.Click
        If Chk_Options_UpdatedAppColor.Checked Then
            Dim UpdateAppColorDialog As New ColorDialog
            If UpdateAppColorDialog.ShowDialog = DialogResult.OK Then
                Chk_Options_UpdatedAppColor.ForeColor = UpdateAppColorDialog.Color
                UpdatedColor = UpdateAppColorDialog.Color
                My.Settings.CustomUpdatedAppColor = UpdateAppColorDialog.Color
                My.Settings.Save()
            Else
                Chk_Options_UpdatedAppColor.Checked = False
            End If
        Else
            Chk_Options_UpdatedAppColor.ForeColor = Color.Green
            My.Settings.CustomUpdatedAppColor = Color.Green
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same tick and untick pattern for the header panel background. The chosen color is
    ''' saved and painted onto every panel whose Name contains "HEADER" in any case. Unticking
    ''' restores the fixed default RGB color on the checkbox, in the setting and on those panels.
    ''' </summary>
    Private Sub Chk_Options_AppPanelBackcolor_Click(sender As Object, e As EventArgs) Handles Chk_Options_AppPanelBackcolor.Click
        If Chk_Options_AppPanelBackcolor.Checked Then
            Dim BackColorDialog As New ColorDialog
            If BackColorDialog.ShowDialog = DialogResult.OK Then
                Chk_Options_AppPanelBackcolor.ForeColor = BackColorDialog.Color
                My.Settings.AppPanelBackcolor = BackColorDialog.Color
                My.Settings.Save()
                For Each MainAppsGroupBox As Control In FlowLayoutPanel_AppsMain.Controls
                    If TypeOf MainAppsGroupBox Is Panel And MainAppsGroupBox.Name.ToUpper.Contains("HEADER") Then
                        MainAppsGroupBox.BackColor = My.Settings.AppPanelBackcolor
                    End If
                Next
                Chk_Options_AppPanelBackcolor.ForeColor = My.Settings.AppPanelBackcolor
                Chk_Options_AppPanelBackcolor.Checked = True
            Else
                Chk_Options_AppPanelBackcolor.Checked = False
            End If
        Else
            Chk_Options_AppPanelBackcolor.ForeColor = Color.FromArgb(185, 233, 255)
            My.Settings.AppPanelBackcolor = Color.FromArgb(185, 233, 255)
            My.Settings.Save()
            For Each MainAppsGroupBox As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf MainAppsGroupBox Is Panel And MainAppsGroupBox.Name.ToUpper.Contains("HEADER") Then
                    MainAppsGroupBox.BackColor = Color.FromArgb(185, 233, 255)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the updated-color handler for OutdatedColor, with red saved when the box is
    ''' unticked. OutdatedColor changes only when a color is picked.
    ''' </summary>
    Private Sub Chk_Options_OutdatedAppColor_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Options_OutdatedAppColor.Click
        If Chk_Options_OutdatedAppColor.Checked Then
            Dim OutdatedAppColorDialog As New ColorDialog
            If OutdatedAppColorDialog.ShowDialog = DialogResult.OK Then
                Chk_Options_OutdatedAppColor.ForeColor = OutdatedAppColorDialog.Color
                OutdatedColor = OutdatedAppColorDialog.Color
                My.Settings.CustomOutdatedAppColor = OutdatedAppColorDialog.Color
                My.Settings.Save()
            Else
                Chk_Options_OutdatedAppColor.Checked = False
            End If
        Else
            Chk_Options_OutdatedAppColor.ForeColor = Color.Red
            My.Settings.CustomOutdatedAppColor = Color.Red
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Opens the channel page through the shell, so it appears in the default browser.
    ''' </summary>
    Private Sub PictureBox_Youtube_Click(sender As Object, e As EventArgs) Handles PictureBox_Youtube.Click
        Process.Start("https://www.youtube.com/channel/UC0000000000000000000000")
    End Sub

    ''' <summary>
    ''' Shows the forum page inside the form. Navigation is enabled before navigating, and every
    ''' Panel directly inside Panel_Main is hidden. The website panel is made visible afterwards, so
    ''' it stays shown even if the loop hid it.
    ''' </summary>
    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click, Label_TechSupport.Click, PictureBox_TechSupport.Click
        'Shows updater website
        WebBrowser_RallaTix.AllowNavigation = True
        WebBrowser_RallaTix.Navigate("https://updater.example/forum/index.php")
        For Each Panels As Control In Panel_Main.Controls
            If TypeOf Panels Is Panel Then
                Panels.Visible = False
            End If
        Next
        Panel_Main_Website.Visible = True
    End Sub

    ''' <summary>
    ''' Stores the option as "1" or "0" through SetOptionsRegistry. The two tests are complementary,
    ''' so each click makes exactly one write.
    ''' </summary>
    Private Sub Chk_Options_DisableAutoCollapsingOfGroups_Click(sender As Object, e As EventArgs) Handles Chk_Options_DisableAutoCollapsingOfGroups.Click
        If Chk_Options_DisableAutoCollapsingOfGroups.Checked Then SetOptionsRegistry("DisableAutoCollapsingOfGroups", "1")
        If Not Chk_Options_DisableAutoCollapsingOfGroups.Checked Then SetOptionsRegistry("DisableAutoCollapsingOfGroups", "0")
    End Sub

    ''' <summary>
    ''' Hides each panel whose Name contains "APPS" in any case when none of its checkboxes shows
    ''' UpdatedColor or OutdatedColor. The flag becomes 1 at the first checkbox in either color,
    ''' which ends the scan for that group. This method only hides panels and never shows them
    ''' again.
    ''' </summary>
    Public Sub AutoCollapseGroups()
        Dim GroupIsEmpty As Integer = 0
        For Each GroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            ' Reset for each group, so one group's result never carries into the next.
            GroupIsEmpty = 0
            If TypeOf GroupBox Is Panel And GroupBox.Name.ToUpper.Contains("APPS") Then
                For Each Appx As Control In GroupBox.Controls
                    If TypeOf Appx Is CheckBox Then
                        If Appx.ForeColor = UpdatedColor Or Appx.ForeColor = OutdatedColor Then GroupIsEmpty = 1
                        If GroupIsEmpty = 1 Then Exit For
                    End If
                Next Appx
                If GroupIsEmpty = 0 Then GroupBox.Visible = False
            End If
        Next GroupBox
    End Sub

    ''' <summary>
    ''' Colors the two section headers from their panels' checkboxes. Headers start black, and an
    ''' updated app turns its section header UpdatedColor. The first outdated app turns the header
    ''' OutdatedColor and stops that panel's scan, so outdated wins regardless of order: updated,
    ''' outdated, updated gives the outdated color. Other "APPS" panels are scanned but change no
    ''' header. On Error Resume Next skips any failing step and keeps the loop going.
    ''' </summary>
    Public Sub SetAppGroupForeColor()
        On Error Resume Next
        Lbl_MainAppsHeader.ForeColor = Color.Black
        Lbl_PortableSoftwareHeader.ForeColor = Color.Black
        For Each GroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            If TypeOf GroupBox Is Panel And GroupBox.Name.ToUpper.Contains("APPS") Then
                For Each Appx As Control In GroupBox.Controls
                    If TypeOf Appx Is CheckBox Then
                        If Appx.ForeColor = UpdatedColor Then
                            If GroupBox.Name = Panel_MainApps.Name Then Lbl_MainAppsHeader.ForeColor = UpdatedColor
                            If GroupBox.Name = Panel_PortableApps.Name Then Lbl_PortableSoftwareHeader.ForeColor = UpdatedColor
                        End If
                        If Appx.ForeColor = OutdatedColor Then
                            If GroupBox.Name = Panel_MainApps.Name Then Lbl_MainAppsHeader.ForeColor = OutdatedColor
                            If GroupBox.Name = Panel_PortableApps.Name Then
                                Lbl_PortableSoftwareHeader.ForeColor = OutdatedColor
                                Exit For
                            End If
                            Exit For
                        End If
                    End If
                Next Appx
            End If
        Next GroupBox
    End Sub

    ''' <summary>
    ''' Uninstalls the app, choosing the method from the download's file extension in any case. Both
    ''' checks are independent, so a name containing both extensions runs both parts. For an .exe
    ''' download, each of the two Program Files locations that holds Uninstall.exe gets a silent run
    ''' (/S) followed by a fixed 60-second sleep. With both present, the calling thread blocks for
    ''' two minutes.
    ''' </summary>
    Public Sub InkscapeUninstall()
        If InkscapeDownload.ToUpper.Contains(".EXE") Then
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Inkscape\Uninstall.exe") Then
                updater.ReportProgress("55", Translate("InkscapeUninstallation"))
                startprocess("C:\Program Files (x86)\Inkscape\Uninstall.exe", "/S", True, False)
                updater.ReportProgress("55", Translate("WaitingUninstallToComplete"))
                Thread.Sleep(60000)
            End If
            If My.Computer.FileSystem.FileExists("C:\Program Files\Inkscape\Uninstall.exe") Then
                updater.ReportProgress("55", Translate("InkscapeUninstallation"))
                startprocess("C:\Program Files\Inkscape\Uninstall.exe", "/S", True, False)
                updater.ReportProgress("55", Translate("WaitingUninstallToComplete"))
                Thread.Sleep(60000)
            End If
        End If
        ' For an .msi download, msiexec removes the listed product with the basic UI (/qb), but
        ' only when the app's checkbox is not black. winRoot is joined by plain concatenation, so
        ' it must end with a path separator. The progress text shows the same command that runs.
        If InkscapeDownload.ToUpper.Contains(".MSI") Then
            If Chk_Inkscape.ForeColor <> Color.Black Then
                updater.ReportProgress("55", String.Format("{0}: {1}msiexec.exe /X{{81922150-317E-4BB0-A31D-FF1C14F707C5}} /qb", Translate("InkscapeUninstallationMsi"), winRoot))
                startprocess(winRoot + "msiexec.exe", "/X{81922150-317E-4BB0-A31D-FF1C14F707C5} /qb", True, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up a localized string by key through resMan. If the lookup throws, the caller gets a
    ''' marker such as *MissingToken*[Msg_DeletedInstallInfo] instead of an exception, so the failed
    ''' key shows up in the UI. An empty or null key gives *MissingToken*[].
    ''' </summary>
    Protected Friend Function Translate(text As String) As String
        Try
            Return resMan.GetString(text)
        Catch ex As Exception
            Return String.Format("*MissingToken*[{0}]", If(String.IsNullOrEmpty(text), String.Empty, text))
        End Try
    End Function

    ''' <summary>
    ''' Fetches the satellite resource file for one language folder, but only when folderName equals
    ''' the current culture's two-letter language code; other calls do nothing. Any network or file
    ''' system failure is logged with the folder name and swallowed, so callers never see an
    ''' exception.
    ''' </summary>
    Private Sub DownloadLanguageDLL(destinationFolder As String, folderName As String)
        Try
            Dim isoName As String = Threading.Thread.CurrentThread.CurrentCulture.TwoLetterISOLanguageName

            ' Downloads only for the language that matches the current culture. For example, "de"
            ' gives destinationFolder\de\RallaTix.resources.dll, the per-culture subfolder layout
            ' .NET uses for satellite resource files.
            If isoName = folderName Then
                Dim fileName As String = $"RallaTix.resources.dll"
                Dim languageDLL As String = $"https://updater.example/freeupdater/languages/{folderName}/{fileName}"


                Dim newClient As WebClient = New WebClient()
                ' Sets TLS 1.2 on the process-wide ServicePointManager, so it also applies to
                ' later requests made through it in this process.
                System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

                ' From here on, destinationFolder means the language subfolder, for example
                ' base\de.
                destinationFolder = System.IO.Path.Combine(destinationFolder, folderName)

                Dim directoryInfo As New DirectoryInfo(destinationFolder)
                Dim fileInfo As New FileInfo($"{System.IO.Path.Combine(destinationFolder, fileName)}")

                If Not directoryInfo.Exists Then directoryInfo.Create()

                ' An existing file is never replaced, so this method only downloads missing DLLs
                ' and never refreshes one that is present.
                If Not fileInfo.Exists Then
                    ' The user-agent carries the running application's version.
                    newClient.Headers.Add("user-agent", $"RallaTix Home Updater {My.Application.Info.Version.ToString()}")
                    Log($"Starting download of {languageDLL} to {destinationFolder}")
                    newClient.DownloadFile(New Uri(languageDLL), fileInfo.FullName)
                    Log($"Download complete")
                End If
            End If
        Catch ex As Exception
            Log($"An error occured while downloading a language DLL [{folderName}]: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Standard form disposal. The designer's component container is released only on an explicit
    ''' dispose. The base form is always disposed through Finally, even if that release throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
