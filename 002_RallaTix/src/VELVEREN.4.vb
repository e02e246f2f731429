Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler
Imports System.Xml.Serialization

Partial Public Class VELVEREN
    Inherits Form

#Region "Startup Options"
    ''' <summary>
    ''' Loads the saved preferences into the form at startup in a fixed order: the window title,
    ''' custom colors, the 32-bit guard, the optional RallaTix.ini next to the executable, then the
    ''' keys under HKEY_LOCAL_MACHINE\SOFTWARE\RallaTix, and finally tooltips and the IT cache flag.
    ''' Apart from the 32-bit guard, nothing here unticks a box or turns an option off, so each
    ''' later source can only add to what earlier ones set. The method writes to HKEY_LOCAL_MACHINE,
    ''' so it needs write access to that hive. A registry failure ends the program unless
    ''' runsilently is nonzero.
    ''' </summary>
    Sub StartupOptions()

        If My.Application.Info.Version.MinorRevision.ToString().Count() >= 2 Then
            Text = "RallaTix Updater " & My.Application.Info.Version.ToString() & " - Beta"
        Else
            Text = "RallaTix Updater " & My.Application.Info.Version.ToString()
        End If

        'Handle custom font colors
        Try
            ' Each custom color is applied only when the stored setting differs from the built-in
            ' default: red for outdated apps, green for updated ones. A user who never changed a
            ' color keeps the default and an unticked box. System.Drawing.Color equality compares
            ' the known-color identity as well as the ARGB value. A stored color with the same
            ' ARGB as Red, but not created as the named color, therefore counts as different and
            ' is applied, which gives the same look but ticks the box.
            If My.Settings.CustomOutdatedAppColor <> Color.Red Then
                OutdatedColor = My.Settings.CustomOutdatedAppColor
                ' The checkbox's ForeColor shows the chosen color as a preview, and ticking it
                ' records that a custom color is in use. OutdatedColor keeps its earlier value
                ' whenever the setting equals the default.
                Chk_Options_OutdatedAppColor.ForeColor = OutdatedColor
                Chk_Options_OutdatedAppColor.Checked = True
            End If
            ' Same pattern for updated apps, with green as the default. Each color is tested on
            ' its own, so a custom updated color with the default outdated color ticks only this
            ' box and changes only UpdatedColor.
            If My.Settings.CustomUpdatedAppColor <> Color.Green Then
                UpdatedColor = My.Settings.CustomUpdatedAppColor
                Chk_Options_UpdatedAppColor.ForeColor = UpdatedColor
                Chk_Options_UpdatedAppColor.Checked = True
            End If
            ' Same rule for the app header background, whose default ARGB appears in the trailing
            ' comment. Only direct children of FlowLayoutPanel_AppsMain are visited. Header panels
            ' nested inside another container there keep their designer color, so a layout change
            ' that wraps headers in another panel would stop them being recolored.
            If My.Settings.AppPanelBackcolor <> Color.FromArgb(185, 233, 255) Then 'lightblue is 185,233,255
                For Each c As Control In FlowLayoutPanel_AppsMain.Controls
                    ' VB's And evaluates both sides. The name test uppercases the name before
                    ' searching, so names such as HeaderPanel, Panel_HEADER or appheader all
                    ' match, while controls that are not Panels are skipped even if their name
                    ' contains the word.
                    If TypeOf c Is Panel And c.Name.ToUpper.Contains("HEADER") Then
                        c.BackColor = My.Settings.AppPanelBackcolor
                    End If
                Next
                ' As with the two font colors, the checkbox text color previews the stored panel
                ' color. Any exception in this Try block skips the rest of the color steps but not
                ' the ini or registry reads that follow.
                Chk_Options_AppPanelBackcolor.ForeColor = My.Settings.AppPanelBackcolor
                Chk_Options_AppPanelBackcolor.Checked = True
            End If
        Catch ex As Exception
        End Try

        'Disable the 32-bit option on a 32-bit OS
        If Not LocalMachineInfo.Is64bit Then
            ' The option is forced off and greyed out before any saved setting is read. Enabled =
            ' False blocks the user only, not code. The registry step below still sets Checked
            ' when Install32BitAppsWhenAvailable is 1, so on a 32-bit OS the box can end up ticked
            ' while disabled.
            Chk_Options_Install32BitWhenAvailable.Checked = False
            Chk_Options_Install32BitWhenAvailable.Enabled = False
        End If

        'ini file checks
        Dim PMPCini As String = My.Application.Info.DirectoryPath & "\RallaTix.ini"
        ' The ini file is optional. Its format is one checkbox name per line, and a line is a
        ' comment only when its very first character is a semicolon. Any read error, for instance
        ' a locked file, is caught and stops the ini pass where it is. Boxes ticked so far stay
        ' ticked, and startup goes on to the registry section.
        Try
            If File.Exists(PMPCini) = True Then
                ' ReadAllLines loads the whole file at once and strips the line endings, so each
                ' element is exactly the text of one line, including any leading or trailing
                ' spaces.
                Dim TextLine() As String = System.IO.File.ReadAllLines(PMPCini)

                ' Every non-comment line is compared with every candidate checkbox, so the cost
                ' grows with lines times controls. A name listed twice simply sets Checked = True
                ' twice, and a name that matches no box is ignored without any message.
                For Counter As Integer = 0 To TextLine.Length - 1

                    'skip comment lines
                    If TextLine(Counter).StartsWith(";") = False Then

                        'find control by name and set value
                        For Each c As Control In Panel_Main_Options.Controls
                            ' Only checkboxes that sit directly inside a FlowLayoutPanel, which is
                            ' itself a direct child of Panel_Main_Options, can be ticked this way.
                            ' A checkbox placed straight on Panel_Main_Options, or nested one
                            ' level deeper, is never found.
                            If TypeOf c Is FlowLayoutPanel Then
                                For Each child As Control In c.Controls
                                    ' The match is exact, with no trimming. The line
                                    ' Chk_Options_DisableLogFile ticks that box, but the same name
                                    ' with a leading space or a trailing tab does not. Lines can
                                    ' only tick boxes, never untick them. As with any change made
                                    ' in code, setting Checked raises the box's CheckedChanged
                                    ' event when the value actually changes.
                                    If TypeOf child Is CheckBox And TextLine(Counter) = child.Name Then
                                        DirectCast(child, CheckBox).Checked = True
                                    End If
                                Next
                            End If
                        Next

                    End If

                Next
                'the values the program reads, for the boxes the ini ticked (the registry read below only adds to them)
                If Chk_Options_DisableLogFile.Checked = True Then DisableLogs = True
                ' These copies into form-level flags run only when the ini file exists. They run
                ' right after the ini pass, so they see boxes ticked by the ini but none ticked
                ' from the registry yet. An unticked box leaves its flag at whatever value it
                ' already had, because no line here sets a flag to False except the inverted
                ' self-updater case.
                If Chk_Options_DontDeleteAppInstallers.Checked = True Then KeepContent = True
                If Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True Then KillPrograms = True
                If Chk_Options_MinimizeToTrayWhenMinimized.Checked = True Then MinimizeToTray = True
                If Chk_Options_MinimizeWhenPerformingUpdates.Checked = True Then MinimizeToTrayUpdates = True
                If Chk_Options_CreateRestorePoint.Checked = True Then RestorePointCreate = True
                ' The sense here is inverted: a ticked DisableRallaTixSelfUpdater box turns
                ' PMPCAUTOUPDATE off, while every other line in this group turns its flag on. In
                ' this method, PMPCAUTOUPDATE is set only by this line.
                If Chk_Options_DisableRallaTixSelfUpdater.Checked = True Then PMPCAUTOUPDATE = False
            End If
        Catch ex As Exception
        End Try

        'Read the options from the registry
        Try
            ' Opening with writable set to True needs write access to HKEY_LOCAL_MACHINE. Without
            ' it, the .NET registry API throws a security exception, which lands in the outer
            ' Catch and, in interactive mode, ends the program. OpenSubKey returns Nothing when
            ' the key does not exist, which is the first-run case handled next.
            Dim RegistryOptionsPath As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix", True)
            If RegistryOptionsPath Is Nothing Then
                ' First run: the RallaTix key is created under SOFTWARE. The key object returned
                ' by CreateSubKey is not kept, which is why the next step opens SOFTWARE\RallaTix
                ' again instead of using it.
                RegistryOptionsPath = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                RegistryOptionsPath.CreateSubKey("RallaTix")
            End If

            ' Reopened on both paths, so the variable holds a writable handle to SOFTWARE\RallaTix
            ' whether the key already existed or was just created.
            RegistryOptionsPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix", True)
            ' PATH is rewritten with the full path of the running executable on every start. After
            ' the program is moved, the value points at the new location from its next launch.
            RegistryOptionsPath.SetValue("PATH", Application.ExecutablePath)

            ' CreateSubKey opens Options if it exists and creates it otherwise, returning a
            ' writable key. From here on the variable refers to Options, so every GetValue below
            ' reads from SOFTWARE\RallaTix\Options and none reads from the parent key.
            RegistryOptionsPath = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")

            ' GetValue returns Nothing for a missing value, and Nothing = "1" is False in VB, so
            ' an absent value leaves its option as it was. Only the text 1 switches an option on.
            ' Values such as 0, yes or True do nothing, and none of these tests can turn an option
            ' off.
            If RegistryOptionsPath IsNot Nothing Then
                ' Registry value names and control names often differ: RemoveIcons drives
                ' Chk_Options_DeleteDesktopShortcuts, and ManualInstallSoftware drives
                ' Chk_Options_DisableSilentInstallOfApps. To trace an option back to its storage,
                ' search by the quoted value name, not by the box name.
                If RegistryOptionsPath.GetValue("RemoveIcons") = "1" Then
                    Chk_Options_DeleteDesktopShortcuts.Checked = True
                End If
                ' DisableInitialScan has no checkbox in this method. The registry value sets the
                ' form-level flag directly, and the ini pass has no way to set it.
                If RegistryOptionsPath.GetValue("DisableInitialScan") = "1" Then
                    DisableInitialScan = True
                End If
                If RegistryOptionsPath.GetValue("ManualInstallSoftware") = "1" Then
                    Chk_Options_DisableSilentInstallOfApps.Checked = True
                End If
                ' KillPrograms is tested again a few lines down with the same effect on the box.
                ' Setting Checked to True a second time changes nothing and raises no second
                ' CheckedChanged. The KillPrograms flag itself is set near the end of the key
                ' reads.
                If RegistryOptionsPath.GetValue("KillPrograms") = "1" Then
                    Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True
                End If
                ' MinimizeToTrayOnClose ticks Chk_Options_MinimizeToTrayWhenClosed. No flag for
                ' this option is set anywhere in StartupOptions, so only the box records it after
                ' loading.
                If RegistryOptionsPath.GetValue("MinimizeToTrayOnClose") = "1" Then
                    Chk_Options_MinimizeToTrayWhenClosed.Checked = True
                End If
                ' EnableBeta drives Chk_Options_EnableRallaTixBetas. Only the box is ticked here,
                ' and the ini pass above has no matching flag line for it either.
                If RegistryOptionsPath.GetValue("EnableBeta") = "1" Then
                    Chk_Options_EnableRallaTixBetas.Checked = True
                End If
                ' MinimizeToTray and MinimizeToTrayUpdates tick their boxes here. The matching
                ' MinimizeToTray and MinimizeToTrayUpdates flags are set from the same values near
                ' the end of this block.
                If RegistryOptionsPath.GetValue("MinimizeToTray") = "1" Then
                    Chk_Options_MinimizeToTrayWhenMinimized.Checked = True
                End If
                If RegistryOptionsPath.GetValue("MinimizeToTrayUpdates") = "1" Then
                    Chk_Options_MinimizeWhenPerformingUpdates.Checked = True
                End If
                If RegistryOptionsPath.GetValue("KillPrograms") = "1" Then
                    Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True
                End If
                ' Here only the box is ticked. In this method, PMPCAUTOUPDATE is set solely by the
                ' ini pass above, so a registry value of 1 alone leaves that flag at its earlier
                ' value while the box shows ticked.
                If RegistryOptionsPath.GetValue("AutoUpdateDisabled") = "1" Then
                    Chk_Options_DisableRallaTixSelfUpdater.Checked = True
                End If
                ' DisableLogs is the one option in this run of tests that sets both the box and
                ' its flag together. The others set their flag later in the block, or not at all
                ' in this method.
                If RegistryOptionsPath.GetValue("DisableLogs") = "1" Then
                    Chk_Options_DisableLogFile.Checked = True
                    DisableLogs = True
                End If
                ' EnableVerboseLogging ticks its box only. No form-level flag for it is assigned
                ' in this method.
                If RegistryOptionsPath.GetValue("EnableVerboseLogging") = "1" Then
                    Chk_Options_EnableVerboseLogging.Checked = True
                End If
                ' Windows registry value names are not case-sensitive, so RestorePoint and
                ' restorepoint name the same value and both tests give the same answer. Ticking
                ' the box twice has no further effect.
                If RegistryOptionsPath.GetValue("RestorePoint") = "1" Then
                    Chk_Options_CreateRestorePoint.Checked = True
                End If
                If RegistryOptionsPath.GetValue("restorepoint") = "1" Then
                    Chk_Options_CreateRestorePoint.Checked = True
                End If
                ' ITProDownloadOnly drives Chk_Options_DownloadOnlyMode, another case where the
                ' stored name differs from the box name.
                If RegistryOptionsPath.GetValue("ITProDownloadOnly") = "1" Then
                    Chk_Options_DownloadOnlyMode.Checked = True
                End If
                ' KeepContent ticks the box here, and the KeepContent flag is set from the same
                ' value near the end of the block. The flag may already be True from the ini pass.
                If RegistryOptionsPath.GetValue("KeepContent") = "1" Then
                    Chk_Options_DontDeleteAppInstallers.Checked = True
                End If
                If RegistryOptionsPath.GetValue("Install32BitAppsWhenAvailable") = "1" Then
                    Chk_Options_Install32BitWhenAvailable.Checked = True
                End If
                If RegistryOptionsPath.GetValue("AutoStartOnOpen") = "1" Then
                    Chk_Options_AutoStartUpdateOnOpen.Checked = True
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCollapsingOfGroups") = "1" Then
                    Chk_Options_DisableAutoCollapsingOfGroups.Checked = True
                End If
                ' DisableAutoCheckingAllApps drives Chk_Options_DisableAutoUpdatingAllApps; the
                ' stored name and the box name differ in their middle word.
                If RegistryOptionsPath.GetValue("DisableAutoCheckingAllApps") = "1" Then
                    Chk_Options_DisableAutoUpdatingAllApps.Checked = True
                End If
                ' This must be read before the log path section below, which tests this box to
                ' choose the log file name. If this test ran after that section, the plain
                ' RallaTix.log name would stay in effect until the next start.
                If RegistryOptionsPath.GetValue("AppendComputerNameToLog") = "1" Then
                    Chk_Options_AppendComputerNameToLog.Checked = True
                End If

                'Set the portable App default save folder
                If RegistryOptionsPath.GetValue("PortableAppPath") Is Nothing Then
                    ' A missing PortableAppPath is the normal first-run case, so it is logged
                    ' rather than treated as an error. These Log calls happen before
                    ' RallaTixLogFile is updated further down in this method.
                    Log("Cannot get portable App path from the registry.")
                    Try
                        ' Falls back to the current user's desktop folder. If that lookup throws,
                        ' the path is set to the literal text NotSet instead of a folder, so later
                        ' users of PortableAppPath can see that no folder was found.
                        PortableAppPath = My.Computer.FileSystem.SpecialDirectories.Desktop
                    Catch ex As Exception
                        Log($"Cannot get the path of the user’s desktop folder: {ex.Message}")
                        PortableAppPath = "NotSet"
                    End Try
                Else
                    ' A stored value is taken as it is and is not checked for existence here,
                    ' unlike LogPath below. The value is logged so the chosen folder shows up in
                    ' the log.
                    PortableAppPath = RegistryOptionsPath.GetValue("PortableAppPath")
                    Log($"Using portable App path from the registry: {PortableAppPath}")
                End If

                'Set the download folder chosen on the Options tab (the IT Pro cache folder ticks its mode)
                If RegistryOptionsPath.GetValue("DownloadPath") IsNot Nothing Then
                    ' DownloadPath and the box caption change only when a DownloadPath value
                    ' exists; otherwise both keep their earlier values. The caption is the
                    ' translated word for Cache, a colon and the path. For example,
                    ' D:\Downloads\RallaTix shows as "Cache: D:\Downloads\RallaTix" when Translate
                    ' returns Cache.
                    DownloadPath = RegistryOptionsPath.GetValue("DownloadPath")
                    Chk_Options_DownloadPathChange.Text = String.Format("{0}: {1}", Translate("Cache"), DownloadPath)
                    ' The IT cache mode box is ticked only when the stored path equals StartupPath
                    ' plus \RallaTixITProCache character for character. A trailing backslash, a
                    ' relative path or a different letter case leaves it unticked. This is the
                    ' only place this method ticks Chk_Options_ITCacheMode, and it happens before
                    ' ITCacheFirstCheckDone is set at the end.
                    If DownloadPath = Application.StartupPath & "\RallaTixITProCache" Then Chk_Options_ITCacheMode.Checked = True
                End If

                ' Kept as Object because GetValue returns Object. DirectoryExists gives False both
                ' for a missing value and for a folder that is not on disk, so both cases fall
                ' through to the default caption below.
                Dim RegistrylogPath As Object = RegistryOptionsPath.GetValue("LogPath")
                If My.Computer.FileSystem.DirectoryExists(RegistrylogPath) Then
                    ' A valid folder ticks the box, shows the full folder path as its caption and
                    ' redirects logging. RallaTixLogFolder becomes the stored folder, and
                    ' RallaTixLogFile becomes RallaTix.log inside it. Example: LogPath D:\Logs
                    ' gives D:\Logs\RallaTix.log.
                    Chk_Options_LogSaveFolder.Checked = True
                    Chk_Options_LogSaveFolder.Text = RegistryOptionsPath.GetValue("LogPath")
                    RallaTixLogFolder = RegistrylogPath
                    RallaTixLogFile = RallaTixLogFolder & "\RallaTix.log"
                    ' With the computer name option on, the file name gains the machine name.
                    ' LogPath D:\Logs on a machine named PC01 gives D:\Logs\RallaTix-PC01.log.
                    If Chk_Options_AppendComputerNameToLog.Checked = True Then
                        RallaTixLogFile = RallaTixLogFolder & "\RallaTix-" & My.Computer.Name.ToString & ".log"
                    End If
                Else
                    ' Without a valid stored folder, only the caption changes, to a relative name
                    ' under the program folder. RallaTixLogFolder and RallaTixLogFile are not
                    ' touched in this branch.
                    Chk_Options_LogSaveFolder.Text = ".\RallaTix.log"
                    If Chk_Options_AppendComputerNameToLog.Checked = True Then
                        Chk_Options_LogSaveFolder.Text = ".\RallaTix-" & My.Computer.Name.ToString & ".log"
                    End If
                End If

                ' Applied again outside the If so that the computer name is also added when there
                ' is no stored log folder. In that case RallaTixLogFile is rebuilt from
                ' RallaTixLogFolder's earlier value. When a stored folder exists, it yields the
                ' same name as the assignment above.
                If Chk_Options_AppendComputerNameToLog.Checked = True Then
                    RallaTixLogFile = RallaTixLogFolder & "\RallaTix-" & My.Computer.Name.ToString & ".log"
                End If

                ' The desktop shortcut box reflects the file system, not the registry: it is
                ' ticked when RallaTix Updater.lnk exists on the desktop. Windows accepts the
                ' forward slash as a path separator. A failure to resolve the desktop folder is
                ' caught and only skips this one check.
                Try
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.Desktop.ToString & "/RallaTix Updater.lnk") Then
                        Chk_Options_CreateDesktopShortcut.Checked = True
                    End If
                Catch ex As Exception
                End Try

                ' Per-application scan exclusions follow. Each value is named Skip_ plus the
                ' checkbox name, and a value of 1 stores the text DisableAppScan in that
                ' checkbox's Tag. The box's Checked state is left alone, so the setting lives only
                ' in the Tag. A Tag holds one value, so the DisableAutoCheck_ block further down
                ' overwrites DisableAppScan when both values are 1 for the same application.
                If RegistryOptionsPath.GetValue("Skip_Chk_AdobeAir") = "1" Then
                    Chk_AdobeAir.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Java8x86") = "1" Then
                    Chk_Java8x86.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Java8x64") = "1" Then
                    Chk_Java8x64.Tag = "DisableAppScan"
                End If
                ' The OracleJava8x86 and OracleJava8x64 values feed the same two boxes as the
                ' Java8x86 and Java8x64 values above. Either spelling sets the same marker, and no
                ' separate box exists for the Oracle-prefixed names.
                If RegistryOptionsPath.GetValue("Skip_Chk_OracleJava8x86") = "1" Then
                    Chk_Java8x86.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OracleJava8x64") = "1" Then
                    Chk_Java8x64.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Brave") = "1" Then
                    Chk_Brave.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GoogleChrome") = "1" Then
                    Chk_GoogleChrome.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Maxthon") = "1" Then
                    Chk_Maxthon.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MozillaFirefox") = "1" Then
                    Chk_MozillaFirefox.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MozillaFirefoxESR") = "1" Then
                    Chk_MozillaFirefoxESR.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Opera") = "1" Then
                    Chk_Opera.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PaleMoon") = "1" Then
                    Chk_PaleMoon.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Vivaldi") = "1" Then
                    Chk_Vivaldi.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Waterfox") = "1" Then
                    Chk_Waterfox.Tag = "DisableAppScan"
                End If
                ' Each pair repeats the control name twice, once inside the quoted value name and
                ' once as the control reference. Adding an application therefore means adding one
                ' Skip_ test here and one DisableAutoCheck_ test in the next block, with both
                ' names typed by hand.
                If RegistryOptionsPath.GetValue("Skip_Chk_AIMP") = "1" Then
                    Chk_AIMP.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AmazonMusic") = "1" Then
                    Chk_AmazonMusic.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Audacity") = "1" Then
                    Chk_Audacity.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Foobar2000") = "1" Then
                    Chk_Foobar2000.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GOMPlayer") = "1" Then
                    Chk_GOMPlayer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_iTunes") = "1" Then
                    Chk_iTunes.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_jetAudioBasic") = "1" Then
                    Chk_jetAudioBasic.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Klite") = "1" Then
                    Chk_Klite.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MediaMonkey") = "1" Then
                    Chk_MediaMonkey.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MPC") = "1" Then
                    Chk_MPC.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MediaInfo") = "1" Then
                    Chk_MediaInfo.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MP3Tag") = "1" Then
                    Chk_MP3Tag.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MusicBee") = "1" Then
                    Chk_MusicBee.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PotPlayer") = "1" Then
                    Chk_PotPlayer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SMPlayer") = "1" Then
                    Chk_SMPlayer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_StereoscopicPlayer") = "1" Then
                    Chk_StereoscopicPlayer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VLCPlayer") = "1" Then
                    Chk_VLCPlayer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinAMP") = "1" Then
                    Chk_WinAMP.Tag = "DisableAppScan"
                End If
                ' Each test writes to a different control, apart from the Java pairs noted above,
                ' so the order of tests within this block does not matter. Only the order between
                ' the Skip_ block and the DisableAutoCheck_ block decides the final Tag.
                If RegistryOptionsPath.GetValue("Skip_Chk_7Zip") = "1" Then
                    Chk_7Zip.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Bandizip") = "1" Then
                    Chk_Bandizip.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PeaZip") = "1" Then
                    Chk_PeaZip.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Winrar") = "1" Then
                    Chk_Winrar.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_8GadgetPack") = "1" Then
                    Chk_8GadgetPack.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AdvancedIPScanner") = "1" Then
                    Chk_AdvancedIPScanner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AdvancedSystemCare") = "1" Then
                    Chk_AdvancedSystemCare.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AngryIPScanner") = "1" Then
                    Chk_AngryIPScanner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_autohotkey") = "1" Then
                    Chk_autohotkey.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AutoRunOrganizer") = "1" Then
                    Chk_AutoRunOrganizer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_BOINC") = "1" Then
                    Chk_BOINC.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CamStudio") = "1" Then
                    Chk_CamStudio.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CCleaner") = "1" Then
                    Chk_CCleaner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OpenShell") = "1" Then
                    Chk_OpenShell.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CopyHandler") = "1" Then
                    Chk_CopyHandler.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_DoNotSpy10") = "1" Then
                    Chk_DoNotSpy10.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Eraser") = "1" Then
                    Chk_Eraser.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Everything") = "1" Then
                    Chk_Everything.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Fiddler") = "1" Then
                    Chk_Fiddler.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GlaryUtilities") = "1" Then
                    Chk_GlaryUtilities.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Greenshot") = "1" Then
                    Chk_Greenshot.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HashTab") = "1" Then
                    Chk_HashTab.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HostsMan") = "1" Then
                    Chk_HostsMan.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HotspotShield") = "1" Then
                    Chk_HotspotShield.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SmartDefrag") = "1" Then
                    Chk_SmartDefrag.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_IObitUninstaller") = "1" Then
                    Chk_IObitUninstaller.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SUMo") = "1" Then
                    Chk_SUMo.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_LogitechSetPoint") = "1" Then
                    Chk_LogitechSetPoint.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MultiCommander") = "1" Then
                    Chk_MultiCommander.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_NVDAScreenReader") = "1" Then
                    Chk_NVDAScreenReader.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OpenVPN") = "1" Then
                    ' The Tag is replaced, not added to. After a match, the box's Tag holds
                    ' exactly DisableAppScan, whatever it held before StartupOptions ran.
                    Chk_OpenVPN.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PicPick") = "1" Then
                    Chk_PicPick.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PrivacyEraser") = "1" Then
                    Chk_PrivacyEraser.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PrivaZer") = "1" Then
                    Chk_PrivaZer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ProcessHacker") = "1" Then
                    Chk_ProcessHacker.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ProcessLasso") = "1" Then
                    Chk_ProcessLasso.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ProtonVPN") = "1" Then
                    Chk_ProtonVPN.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PureSync") = "1" Then
                    Chk_PureSync.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_RegOrganizer") = "1" Then
                    Chk_RegOrganizer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_RegistryLife") = "1" Then
                    Chk_RegistryLife.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Revo") = "1" Then
                    Chk_Revo.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SFXMaker") = "1" Then
                    Chk_SFXMaker.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SimpleSystemTweaker") = "1" Then
                    Chk_SimpleSystemTweaker.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SoftOrganizer") = "1" Then
                    Chk_SoftOrganizer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SubtitleEdit") = "1" Then
                    Chk_SubtitleEdit.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SyncBackFree") = "1" Then
                    Chk_SyncBackFree.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_TeraCopy") = "1" Then
                    Chk_TeraCopy.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_TreeSizeFree") = "1" Then
                    Chk_TreeSizeFree.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_UltraDefrag") = "1" Then
                    Chk_UltraDefrag.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_UltraSearch") = "1" Then
                    Chk_UltraSearch.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Unlocker") = "1" Then
                    Chk_Unlocker.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WhoCrashed") = "1" Then
                    Chk_WhoCrashed.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WindowsRepair") = "1" Then
                    Chk_WindowsRepair.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinMerge") = "1" Then
                    Chk_WinMerge.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinUAE") = "1" Then
                    Chk_WinUAE.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WiseCare365") = "1" Then
                    Chk_WiseCare365.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WiseDiskCleaner") = "1" Then
                    Chk_WiseDiskCleaner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WiseFolderHider") = "1" Then
                    Chk_WiseFolderHider.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WiseProgramUninstall") = "1" Then
                    Chk_WiseProgramUninstall.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Unchecky") = "1" Then
                    Chk_Unchecky.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WiseRegistryCleaner") = "1" Then
                    Chk_WiseRegistryCleaner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CPUZ") = "1" Then
                    Chk_CPUZ.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CrystalDiskInfo") = "1" Then
                    Chk_CrystalDiskInfo.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CrystalDiskMark") = "1" Then
                    Chk_CrystalDiskMark.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_DiskCheckup") = "1" Then
                    Chk_DiskCheckup.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_DriverBooster") = "1" Then
                    Chk_DriverBooster.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_DriverEasy") = "1" Then
                    Chk_DriverEasy.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HWiNFO32") = "1" Then
                    Chk_HWiNFO32.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HWiNFO64") = "1" Then
                    Chk_HWiNFO64.Tag = "DisableAppScan"
                End If
                ' The value name uses HWMonitor while the control is Chk_CPUIDHWMonitor, so this
                ' key is not simply Skip_ plus the control name. Keep this pairing if either name
                ' is renamed.
                If RegistryOptionsPath.GetValue("Skip_Chk_HWMonitor") = "1" Then
                    Chk_CPUIDHWMonitor.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MSIAfterburner") = "1" Then
                    Chk_MSIAfterburner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AdobeReader") = "1" Then
                    Chk_AdobeReader.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Calibre") = "1" Then
                    Chk_Calibre.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Evernote") = "1" Then
                    Chk_Evernote.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_FoxitReader") = "1" Then
                    Chk_FoxitReader.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_LibreOffice") = "1" Then
                    Chk_LibreOffice.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OpenOffice") = "1" Then
                    Chk_OpenOffice.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PDFedit") = "1" Then
                    Chk_PDFedit.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PDFSamBasic") = "1" Then
                    Chk_PDFSamBasic.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PDFXChangeEditor") = "1" Then
                    Chk_PDFXChangeEditor.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PNotes") = "1" Then
                    Chk_PNotes.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SumatraPDF") = "1" Then
                    Chk_SumatraPDF.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WPSOffice") = "1" Then
                    Chk_WPSOffice.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_PDFViewer") = "1" Then
                    Chk_PDFViewer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CDBurnerXP") = "1" Then
                    Chk_CDBurnerXP.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Etcher") = "1" Then
                    Chk_Etcher.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ExactAudioCopy") = "1" Then
                    Chk_ExactAudioCopy.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_FreeStudio") = "1" Then
                    Chk_FreeStudio.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_FreemakeVideoConverter") = "1" Then
                    Chk_FreemakeVideoConverter.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_HandBrake") = "1" Then
                    Chk_HandBrake.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Imgburn") = "1" Then
                    Chk_Imgburn.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_LMMS") = "1" Then
                    Chk_LMMS.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MKVToolNix") = "1" Then
                    Chk_MKVToolNix.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OpenShot") = "1" Then
                    Chk_OpenShot.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_XMediaRecode") = "1" Then
                    Chk_XMediaRecode.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_XnView") = "1" Then
                    Chk_XnView.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_XnViewMP") = "1" Then
                    Chk_XnViewMP.Tag = "DisableAppScan"
                End If
                ' Every test is a separate GetValue lookup on the open Options key. With two
                ' per-application blocks of this size, startup performs several hundred registry
                ' reads, one per test, whether or not any values are set.
                If RegistryOptionsPath.GetValue("Skip_Chk_DavMail") = "1" Then
                    Chk_DavMail.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Discord") = "1" Then
                    Chk_Discord.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_eMClient") = "1" Then
                    Chk_eMClient.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Gpg4win") = "1" Then
                    Chk_Gpg4win.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Thunderbird") = "1" Then
                    Chk_Thunderbird.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Mumble") = "1" Then
                    Chk_Mumble.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Pidgin") = "1" Then
                    Chk_Pidgin.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MSSkype") = "1" Then
                    Chk_MSSkype.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_TeamSpeak") = "1" Then
                    Chk_TeamSpeak.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Telegram") = "1" Then
                    Chk_Telegram.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Viber") = "1" Then
                    Chk_Viber.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WhatsApp") = "1" Then
                    Chk_WhatsApp.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Atom") = "1" Then
                    Chk_Atom.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Brackets") = "1" Then
                    Chk_Brackets.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CMake") = "1" Then
                    Chk_CMake.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Codeblocks") = "1" Then
                    Chk_Codeblocks.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_CoreFTP") = "1" Then
                    Chk_CoreFTP.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_EditPadLite") = "1" Then
                    Chk_EditPadLite.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_FileZilla") = "1" Then
                    Chk_FileZilla.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Frhed") = "1" Then
                    Chk_Frhed.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Git") = "1" Then
                    Chk_Git.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_NotePad") = "1" Then
                    Chk_NotePad.Tag = "DisableAppScan"
                End If
                ' The value name is written with a lowercase chk to follow the control name
                ' chk_NoteTabLight. Registry value names ignore case, so a value stored as
                ' Skip_Chk_NoteTabLight is found by this test as well.
                If RegistryOptionsPath.GetValue("Skip_chk_NoteTabLight") = "1" Then
                    chk_NoteTabLight.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Putty") = "1" Then
                    Chk_Putty.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_RStudio") = "1" Then
                    Chk_RStudio.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SanBoxie") = "1" Then
                    Chk_SanBoxie.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_TortoiseSVN") = "1" Then
                    Chk_TortoiseSVN.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VisualStudioCode") = "1" Then
                    Chk_VisualStudioCode.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinDirStat") = "1" Then
                    Chk_WinDirStat.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinSCP") = "1" Then
                    Chk_WinSCP.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Wireshark") = "1" Then
                    Chk_Wireshark.Tag = "DisableAppScan"
                End If
                ' A misspelled control name would fail to compile, so every control referenced
                ' here exists on the form. A typo in the quoted value name would compile without
                ' complaint and would make that option impossible to set from the registry.
                If RegistryOptionsPath.GetValue("Skip_Chk_Redist2022x86") = "1" Then
                    Chk_Redist2022x86.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Redist2022x64") = "1" Then
                    Chk_Redist2022x64.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GoogleDrive") = "1" Then
                    Chk_GoogleDrive.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Dropbox") = "1" Then
                    Chk_Dropbox.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_eMule") = "1" Then
                    Chk_eMule.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VMwareHC") = "1" Then
                    Chk_VMwareHC.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VirtualBox") = "1" Then
                    Chk_VirtualBox.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_TeamViewer") = "1" Then
                    Chk_TeamViewer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ResilioSync") = "1" Then
                    Chk_ResilioSync.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_QBTorrent") = "1" Then
                    Chk_QBTorrent.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OwnCloud") = "1" Then
                    Chk_OwnCloud.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Nextcloud") = "1" Then
                    Chk_Nextcloud.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_mRemoteNG") = "1" Then
                    Chk_mRemoteNG.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Icloud") = "1" Then
                    Chk_Icloud.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Blender") = "1" Then
                    Chk_Blender.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_FastStoneImageViewer") = "1" Then
                    Chk_FastStoneImageViewer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Gimp") = "1" Then
                    Chk_Gimp.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Inkscape") = "1" Then
                    Chk_Inkscape.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_IrFanView") = "1" Then
                    Chk_IrFanView.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_LibreCAD") = "1" Then
                    Chk_LibreCAD.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Paint") = "1" Then
                    Chk_Paint.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Zoner") = "1" Then
                    Chk_Zoner.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_360TotalSecurity") = "1" Then
                    Chk_360TotalSecurity.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AvastAntivirus") = "1" Then
                    Chk_AvastAntivirus.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AVG") = "1" Then
                    Chk_AVG.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GlassWire") = "1" Then
                    Chk_GlassWire.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_IObitMalwareFighter") = "1" Then
                    Chk_IObitMalwareFighter.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_KeePass") = "1" Then
                    Chk_KeePass.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Malwarebytes") = "1" Then
                    Chk_Malwarebytes.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_RogueKiller") = "1" Then
                    Chk_RogueKiller.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Spybot") = "1" Then
                    Chk_Spybot.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SUPERAntiSpyware") = "1" Then
                    Chk_SUPERAntiSpyware.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GoogleEarth") = "1" Then
                    Chk_GoogleEarth.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MyPhoneExplorer") = "1" Then
                    Chk_MyPhoneExplorer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SamsungKies") = "1" Then
                    Chk_SamsungKies.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WorldWideTelescope") = "1" Then
                    Chk_WorldWideTelescope.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SonyPC") = "1" Then
                    Chk_SonyPC.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GOGGalaxy") = "1" Then
                    Chk_GOGGalaxy.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_NvidiaPhysX") = "1" Then
                    Chk_NvidiaPhysX.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_EAApp") = "1" Then
                    Chk_EAApp.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Steam") = "1" Then
                    Chk_Steam.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Uplay") = "1" Then
                    Chk_Uplay.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AdvancedUninstallerPRO") = "1" Then
                    Chk_AdvancedUninstallerPRO.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AnyDesk") = "1" Then
                    Chk_AnyDesk.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_AuslogicsDiskDefrag") = "1" Then
                    Chk_AuslogicsDiskDefrag.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_BitdefenderAR") = "1" Then
                    Chk_BitdefenderAR.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_BleachBit") = "1" Then
                    Chk_BleachBit.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Freeplane") = "1" Then
                    Chk_Freeplane.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_GitHubDesktop") = "1" Then
                    Chk_GitHubDesktop.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ImageGlass") = "1" Then
                    Chk_ImageGlass.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_MusicBrainzPicard") = "1" Then
                    Chk_MusicBrainzPicard.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_OBSStudio") = "1" Then
                    Chk_OBSStudio.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SABnzbd") = "1" Then
                    Chk_SABnzbd.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_ShareX") = "1" Then
                    Chk_ShareX.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_SpeedCrunch") = "1" Then
                    Chk_SpeedCrunch.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VNCServer") = "1" Then
                    Chk_VNCServer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_VNCViewer") = "1" Then
                    Chk_VNCViewer.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_WinaeroTweaker") = "1" Then
                    Chk_WinaeroTweaker.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Windscribe") = "1" Then
                    Chk_Windscribe.Tag = "DisableAppScan"
                End If
                If RegistryOptionsPath.GetValue("Skip_Chk_Zotero") = "1" Then
                    Chk_Zotero.Tag = "DisableAppScan"
                End If
                ' Second per-application block: a value of DisableAutoCheck_ plus the checkbox
                ' name stores DisableAutoAppCheck in the Tag. Because this block runs after the
                ' Skip_ block, it wins when both values are set. Example: with Skip_Chk_Paint = 1
                ' and DisableAutoCheck_Chk_Paint = 1, Chk_Paint.Tag ends as DisableAutoAppCheck;
                ' with only the Skip_ value it stays DisableAppScan.
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AdobeAir") = "1" Then
                    Chk_AdobeAir.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Java8x86") = "1" Then
                    Chk_Java8x86.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Java8x64") = "1" Then
                    Chk_Java8x64.Tag = "DisableAutoAppCheck"
                End If
                ' So for each of the two Java boxes, any of four values can set a marker: the
                ' plain and the Oracle spelling in each block. Any match in this block leaves
                ' DisableAutoAppCheck, whatever the Skip_ values say.
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OracleJava8x86") = "1" Then
                    Chk_Java8x86.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OracleJava8x64") = "1" Then
                    Chk_Java8x64.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Brave") = "1" Then
                    Chk_Brave.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GoogleChrome") = "1" Then
                    Chk_GoogleChrome.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Maxthon") = "1" Then
                    Chk_Maxthon.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MozillaFirefox") = "1" Then
                    Chk_MozillaFirefox.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MozillaFirefoxESR") = "1" Then
                    Chk_MozillaFirefoxESR.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Opera") = "1" Then
                    Chk_Opera.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PaleMoon") = "1" Then
                    Chk_PaleMoon.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Vivaldi") = "1" Then
                    Chk_Vivaldi.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Waterfox") = "1" Then
                    Chk_Waterfox.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AIMP") = "1" Then
                    Chk_AIMP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AmazonMusic") = "1" Then
                    Chk_AmazonMusic.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Audacity") = "1" Then
                    Chk_Audacity.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Foobar2000") = "1" Then
                    Chk_Foobar2000.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GOMPlayer") = "1" Then
                    Chk_GOMPlayer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_iTunes") = "1" Then
                    Chk_iTunes.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_jetAudioBasic") = "1" Then
                    Chk_jetAudioBasic.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Klite") = "1" Then
                    Chk_Klite.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MediaMonkey") = "1" Then
                    Chk_MediaMonkey.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MPC") = "1" Then
                    Chk_MPC.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MediaInfo") = "1" Then
                    Chk_MediaInfo.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MP3Tag") = "1" Then
                    Chk_MP3Tag.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MusicBee") = "1" Then
                    Chk_MusicBee.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PotPlayer") = "1" Then
                    Chk_PotPlayer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SMPlayer") = "1" Then
                    Chk_SMPlayer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_StereoscopicPlayer") = "1" Then
                    Chk_StereoscopicPlayer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VLCPlayer") = "1" Then
                    Chk_VLCPlayer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinAMP") = "1" Then
                    Chk_WinAMP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_7Zip") = "1" Then
                    Chk_7Zip.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Bandizip") = "1" Then
                    Chk_Bandizip.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PeaZip") = "1" Then
                    Chk_PeaZip.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Winrar") = "1" Then
                    Chk_Winrar.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_8GadgetPack") = "1" Then
                    Chk_8GadgetPack.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AdvancedIPScanner") = "1" Then
                    Chk_AdvancedIPScanner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AdvancedSystemCare") = "1" Then
                    Chk_AdvancedSystemCare.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AngryIPScanner") = "1" Then
                    Chk_AngryIPScanner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_autohotkey") = "1" Then
                    Chk_autohotkey.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AutoRunOrganizer") = "1" Then
                    Chk_AutoRunOrganizer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_BOINC") = "1" Then
                    Chk_BOINC.Tag = "DisableAutoAppCheck"
                End If
                ' A DisableAutoCheck_ value of 0 leaves the Tag as the Skip_ block set it. It does
                ' not clear DisableAppScan, because neither block ever writes an empty Tag.
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CamStudio") = "1" Then
                    Chk_CamStudio.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CCleaner") = "1" Then
                    Chk_CCleaner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OpenShell") = "1" Then
                    Chk_OpenShell.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CopyHandler") = "1" Then
                    Chk_CopyHandler.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_DoNotSpy10") = "1" Then
                    Chk_DoNotSpy10.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Eraser") = "1" Then
                    Chk_Eraser.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Everything") = "1" Then
                    Chk_Everything.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Fiddler") = "1" Then
                    Chk_Fiddler.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GlaryUtilities") = "1" Then
                    Chk_GlaryUtilities.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Greenshot") = "1" Then
                    Chk_Greenshot.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HashTab") = "1" Then
                    Chk_HashTab.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HostsMan") = "1" Then
                    Chk_HostsMan.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HotspotShield") = "1" Then
                    Chk_HotspotShield.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SmartDefrag") = "1" Then
                    Chk_SmartDefrag.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_IObitUninstaller") = "1" Then
                    Chk_IObitUninstaller.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SUMo") = "1" Then
                    Chk_SUMo.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_LogitechSetPoint") = "1" Then
                    Chk_LogitechSetPoint.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MultiCommander") = "1" Then
                    Chk_MultiCommander.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_NVDAScreenReader") = "1" Then
                    Chk_NVDAScreenReader.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OpenVPN") = "1" Then
                    Chk_OpenVPN.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PicPick") = "1" Then
                    Chk_PicPick.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PrivacyEraser") = "1" Then
                    Chk_PrivacyEraser.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PrivaZer") = "1" Then
                    Chk_PrivaZer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ProcessHacker") = "1" Then
                    Chk_ProcessHacker.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ProcessLasso") = "1" Then
                    Chk_ProcessLasso.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ProtonVPN") = "1" Then
                    Chk_ProtonVPN.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PureSync") = "1" Then
                    Chk_PureSync.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_RegOrganizer") = "1" Then
                    Chk_RegOrganizer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_RegistryLife") = "1" Then
                    Chk_RegistryLife.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Revo") = "1" Then
                    Chk_Revo.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SFXMaker") = "1" Then
                    Chk_SFXMaker.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SimpleSystemTweaker") = "1" Then
                    Chk_SimpleSystemTweaker.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SoftOrganizer") = "1" Then
                    Chk_SoftOrganizer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SubtitleEdit") = "1" Then
                    Chk_SubtitleEdit.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SyncBackFree") = "1" Then
                    Chk_SyncBackFree.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_TeraCopy") = "1" Then
                    Chk_TeraCopy.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_TreeSizeFree") = "1" Then
                    Chk_TreeSizeFree.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_UltraDefrag") = "1" Then
                    Chk_UltraDefrag.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_UltraSearch") = "1" Then
                    Chk_UltraSearch.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Unlocker") = "1" Then
                    Chk_Unlocker.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WhoCrashed") = "1" Then
                    Chk_WhoCrashed.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WindowsRepair") = "1" Then
                    Chk_WindowsRepair.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinMerge") = "1" Then
                    Chk_WinMerge.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinUAE") = "1" Then
                    Chk_WinUAE.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WiseCare365") = "1" Then
                    Chk_WiseCare365.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WiseDiskCleaner") = "1" Then
                    Chk_WiseDiskCleaner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WiseFolderHider") = "1" Then
                    Chk_WiseFolderHider.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WiseProgramUninstall") = "1" Then
                    Chk_WiseProgramUninstall.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Unchecky") = "1" Then
                    Chk_Unchecky.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WiseRegistryCleaner") = "1" Then
                    Chk_WiseRegistryCleaner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CPUZ") = "1" Then
                    Chk_CPUZ.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CrystalDiskInfo") = "1" Then
                    Chk_CrystalDiskInfo.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CrystalDiskMark") = "1" Then
                    Chk_CrystalDiskMark.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_DiskCheckup") = "1" Then
                    Chk_DiskCheckup.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_DriverBooster") = "1" Then
                    Chk_DriverBooster.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_DriverEasy") = "1" Then
                    Chk_DriverEasy.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HWiNFO32") = "1" Then
                    Chk_HWiNFO32.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HWiNFO64") = "1" Then
                    Chk_HWiNFO64.Tag = "DisableAutoAppCheck"
                End If
                ' This value name also pairs with Chk_CPUIDHWMonitor. A value named
                ' DisableAutoCheck_Chk_CPUIDHWMonitor, built from the control's own name, is never
                ' read.
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HWMonitor") = "1" Then
                    Chk_CPUIDHWMonitor.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MSIAfterburner") = "1" Then
                    Chk_MSIAfterburner.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AdobeReader") = "1" Then
                    Chk_AdobeReader.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Calibre") = "1" Then
                    Chk_Calibre.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Evernote") = "1" Then
                    Chk_Evernote.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_FoxitReader") = "1" Then
                    Chk_FoxitReader.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_LibreOffice") = "1" Then
                    Chk_LibreOffice.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OpenOffice") = "1" Then
                    Chk_OpenOffice.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PDFedit") = "1" Then
                    Chk_PDFedit.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PDFSamBasic") = "1" Then
                    Chk_PDFSamBasic.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PDFXChangeEditor") = "1" Then
                    Chk_PDFXChangeEditor.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PNotes") = "1" Then
                    Chk_PNotes.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SumatraPDF") = "1" Then
                    Chk_SumatraPDF.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WPSOffice") = "1" Then
                    Chk_WPSOffice.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_PDFViewer") = "1" Then
                    Chk_PDFViewer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CDBurnerXP") = "1" Then
                    Chk_CDBurnerXP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Etcher") = "1" Then
                    Chk_Etcher.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ExactAudioCopy") = "1" Then
                    Chk_ExactAudioCopy.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_FreeStudio") = "1" Then
                    Chk_FreeStudio.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_FreemakeVideoConverter") = "1" Then
                    Chk_FreemakeVideoConverter.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_HandBrake") = "1" Then
                    Chk_HandBrake.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Imgburn") = "1" Then
                    Chk_Imgburn.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_LMMS") = "1" Then
                    Chk_LMMS.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MKVToolNix") = "1" Then
                    Chk_MKVToolNix.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OpenShot") = "1" Then
                    Chk_OpenShot.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_XMediaRecode") = "1" Then
                    Chk_XMediaRecode.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_XnView") = "1" Then
                    Chk_XnView.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_XnViewMP") = "1" Then
                    Chk_XnViewMP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_DavMail") = "1" Then
                    Chk_DavMail.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Discord") = "1" Then
                    Chk_Discord.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_eMClient") = "1" Then
                    Chk_eMClient.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Gpg4win") = "1" Then
                    Chk_Gpg4win.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Thunderbird") = "1" Then
                    Chk_Thunderbird.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Mumble") = "1" Then
                    Chk_Mumble.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Pidgin") = "1" Then
                    Chk_Pidgin.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MSSkype") = "1" Then
                    Chk_MSSkype.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_TeamSpeak") = "1" Then
                    Chk_TeamSpeak.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Telegram") = "1" Then
                    Chk_Telegram.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Viber") = "1" Then
                    Chk_Viber.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WhatsApp") = "1" Then
                    Chk_WhatsApp.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Atom") = "1" Then
                    Chk_Atom.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Brackets") = "1" Then
                    ' Both per-application blocks list the applications in matching order, so a
                    ' new application belongs at the same position in each. This makes a missing
                    ' pair easy to spot when comparing the two blocks.
                    Chk_Brackets.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CMake") = "1" Then
                    Chk_CMake.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Codeblocks") = "1" Then
                    Chk_Codeblocks.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_CoreFTP") = "1" Then
                    Chk_CoreFTP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_EditPadLite") = "1" Then
                    Chk_EditPadLite.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_FileZilla") = "1" Then
                    Chk_FileZilla.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Frhed") = "1" Then
                    Chk_Frhed.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Git") = "1" Then
                    Chk_Git.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_NotePad") = "1" Then
                    Chk_NotePad.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_chk_NoteTabLight") = "1" Then
                    chk_NoteTabLight.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Putty") = "1" Then
                    Chk_Putty.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_RStudio") = "1" Then
                    Chk_RStudio.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SanBoxie") = "1" Then
                    Chk_SanBoxie.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_TortoiseSVN") = "1" Then
                    Chk_TortoiseSVN.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VisualStudioCode") = "1" Then
                    Chk_VisualStudioCode.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinDirStat") = "1" Then
                    Chk_WinDirStat.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinSCP") = "1" Then
                    Chk_WinSCP.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Wireshark") = "1" Then
                    Chk_Wireshark.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Redist2022x86") = "1" Then
                    Chk_Redist2022x86.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Redist2022x64") = "1" Then
                    Chk_Redist2022x64.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GoogleDrive") = "1" Then
                    Chk_GoogleDrive.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Dropbox") = "1" Then
                    Chk_Dropbox.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_eMule") = "1" Then
                    Chk_eMule.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VMwareHC") = "1" Then
                    Chk_VMwareHC.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VirtualBox") = "1" Then
                    Chk_VirtualBox.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_TeamViewer") = "1" Then
                    Chk_TeamViewer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ResilioSync") = "1" Then
                    Chk_ResilioSync.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_QBTorrent") = "1" Then
                    Chk_QBTorrent.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OwnCloud") = "1" Then
                    Chk_OwnCloud.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Nextcloud") = "1" Then
                    Chk_Nextcloud.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_mRemoteNG") = "1" Then
                    Chk_mRemoteNG.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Icloud") = "1" Then
                    Chk_Icloud.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Blender") = "1" Then
                    Chk_Blender.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_FastStoneImageViewer") = "1" Then
                    Chk_FastStoneImageViewer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Gimp") = "1" Then
                    Chk_Gimp.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Inkscape") = "1" Then
                    Chk_Inkscape.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_IrFanView") = "1" Then
                    Chk_IrFanView.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_LibreCAD") = "1" Then
                    Chk_LibreCAD.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Paint") = "1" Then
                    Chk_Paint.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Zoner") = "1" Then
                    Chk_Zoner.Tag = "DisableAutoAppCheck"
                End If
                ' Each test reads its own value and sets only its own box's Tag. The result of one
                ' test never affects another, except for the shared Java boxes already noted.
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_360TotalSecurity") = "1" Then
                    Chk_360TotalSecurity.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AvastAntivirus") = "1" Then
                    Chk_AvastAntivirus.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AVG") = "1" Then
                    Chk_AVG.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GlassWire") = "1" Then
                    Chk_GlassWire.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_IObitMalwareFighter") = "1" Then
                    Chk_IObitMalwareFighter.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_KeePass") = "1" Then
                    Chk_KeePass.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Malwarebytes") = "1" Then
                    Chk_Malwarebytes.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_RogueKiller") = "1" Then
                    Chk_RogueKiller.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Spybot") = "1" Then
                    Chk_Spybot.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SUPERAntiSpyware") = "1" Then
                    Chk_SUPERAntiSpyware.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GoogleEarth") = "1" Then
                    Chk_GoogleEarth.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MyPhoneExplorer") = "1" Then
                    Chk_MyPhoneExplorer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SamsungKies") = "1" Then
                    Chk_SamsungKies.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WorldWideTelescope") = "1" Then
                    Chk_WorldWideTelescope.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SonyPC") = "1" Then
                    Chk_SonyPC.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GOGGalaxy") = "1" Then
                    Chk_GOGGalaxy.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_NvidiaPhysX") = "1" Then
                    Chk_NvidiaPhysX.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_EAApp") = "1" Then
                    Chk_EAApp.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Steam") = "1" Then
                    Chk_Steam.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Uplay") = "1" Then
                    Chk_Uplay.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AdvancedUninstallerPRO") = "1" Then
                    Chk_AdvancedUninstallerPRO.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AnyDesk") = "1" Then
                    Chk_AnyDesk.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_AuslogicsDiskDefrag") = "1" Then
                    Chk_AuslogicsDiskDefrag.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_BitdefenderAR") = "1" Then
                    Chk_BitdefenderAR.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_BleachBit") = "1" Then
                    Chk_BleachBit.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Freeplane") = "1" Then
                    Chk_Freeplane.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_GitHubDesktop") = "1" Then
                    Chk_GitHubDesktop.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ImageGlass") = "1" Then
                    Chk_ImageGlass.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_MusicBrainzPicard") = "1" Then
                    Chk_MusicBrainzPicard.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_OBSStudio") = "1" Then
                    Chk_OBSStudio.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SABnzbd") = "1" Then
                    Chk_SABnzbd.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_ShareX") = "1" Then
                    Chk_ShareX.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_SpeedCrunch") = "1" Then
                    Chk_SpeedCrunch.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VNCServer") = "1" Then
                    Chk_VNCServer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_VNCViewer") = "1" Then
                    Chk_VNCViewer.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_WinaeroTweaker") = "1" Then
                    Chk_WinaeroTweaker.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Windscribe") = "1" Then
                    Chk_Windscribe.Tag = "DisableAutoAppCheck"
                End If
                If RegistryOptionsPath.GetValue("DisableAutoCheck_Chk_Zotero") = "1" Then
                    Chk_Zotero.Tag = "DisableAutoAppCheck"
                End If

                ' Panel visibility is stored under its own convention: the value is compared with
                ' the text False, not with 1. No value here can make a hidden panel visible again.
                ' The PluginApps value controls Panel_MainApps, another case where the stored name
                ' and the control name differ.
                If RegistryOptionsPath.GetValue("Visible_Panel_PluginApps") = "False" Then
                    Panel_MainApps.Visible = False
                End If
                If RegistryOptionsPath.GetValue("Visible_Panel_PortableApps") = "False" Then
                    Panel_PortableApps.Visible = False
                End If

                ' Re-ticks boxes already handled near the top of the block, then copies registry
                ' options into the form-level flags. These lines can only set flags to True. A
                ' flag already True from the ini pass keeps that value even when the registry
                ' value is 0.
                If RegistryOptionsPath.GetValue("MinimizeToTray") = "1" Then
                    Chk_Options_MinimizeToTrayWhenMinimized.Checked = True
                End If
                If RegistryOptionsPath.GetValue("MinimizeToTrayUpdates") = "1" Then
                    Chk_Options_MinimizeWhenPerformingUpdates.Checked = True
                End If
                ' Only the flag is set here, because the matching box was ticked earlier in this
                ' block. Together with the ini pass, this means KillPrograms is True when either
                ' source enables it.
                If RegistryOptionsPath.GetValue("KillPrograms") = "1" Then
                    KillPrograms = True
                End If
                If RegistryOptionsPath.GetValue("KeepContent") = "1" Then
                    KeepContent = True
                End If
                If RegistryOptionsPath.GetValue("MinimizeToTray") = "1" Then
                    MinimizeToTray = True
                End If
                If RegistryOptionsPath.GetValue("MinimizeToTrayUpdates") = "1" Then
                    MinimizeToTrayUpdates = True
                End If
                ' RestorePointCreate, like the other flags in this group, is only ever set to True
                ' in this method; both spellings read the one registry value.
                If RegistryOptionsPath.GetValue("restorepoint") = "1" Then
                    RestorePointCreate = True
                End If
                If RegistryOptionsPath.GetValue("RestorePoint") = "1" Then
                    RestorePointCreate = True
                End If
                ' Language receives the raw value, which is Nothing when the value is absent, and
                ' the combo box changes only for a non-empty value. The inner Try keeps any
                ' exception from setting the combo text away from the outer Catch, which in
                ' interactive mode would end the program.
                Language = RegistryOptionsPath.GetValue("Language")
                Try
                    If Not String.IsNullOrEmpty(Language) Then
                        ComboBox_Options_Language.Text = RegistryOptionsPath.GetValue("Language")
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
            ' Any exception in the registry section lands here, including the access error from
            ' opening HKEY_LOCAL_MACHINE for writing, and reads after the failing line are
            ' skipped. In interactive mode (runsilently = 0), the user sees the translated message
            ' with the exception text, and End then stops the process without raising form closing
            ' events. In silent mode, startup continues with whatever options were loaded before
            ' the failure.
            If runsilently = 0 Then
                MsgBox($"{Translate("Msg_FailedToReadOrWriteRegistry")}: {ex.Message}", vbExclamation, "RallaTix")
                End
            End If
        End Try
        ' Reached on every path that does not end the process, including silent mode after a
        ' registry failure. It runs after all the captions in this method have been set.
        SetToolTips()
        ' Set last, after the IT cache mode box may have been ticked from DownloadPath. Code that
        ' tests ITCacheFirstCheckDone sees 1 only once this method has finished loading the saved
        ' options.
        ITCacheFirstCheckDone = 1
    End Sub
#End Region

End Class
