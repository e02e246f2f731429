Imports Microsoft.Win32

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents SkipJetAudio As System.Windows.Forms.CheckBox
    Friend WithEvents SkipGOMPlayer As System.Windows.Forms.CheckBox
    Friend WithEvents SkipeMule As System.Windows.Forms.CheckBox
    Friend WithEvents skipvuze_chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipownCloud As System.Windows.Forms.CheckBox
    Friend WithEvents SkipPutty_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipDriverBooster_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipTeraCopy_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipWinUAE_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Disableinitialwindowsupdatescan_chk As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Writes the screen's choices to HKLM\SOFTWARE\RallaTix\Options, applies the desktop shortcut,
    ''' then reads some values back into the running options. Each option value is stored as the
    ''' string "1" for a ticked box and "0" for a cleared one, the values StartupOptions reads back
    ''' into the same boxes. LogPath is the only value this method removes.
    ''' </summary>
    Sub Options()
        Dim myKey As RegistryKey
        ' CreateSubKey opens the key for writing and creates it first when it does not exist. It
        ' throws when write access is denied. The SetValue calls below run before the Nothing
        ' check further down.
        myKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options")
        myKey.SetValue("RemoveIcons", If(Chk_Options_DeleteDesktopShortcuts.Checked, "1", "0"))
        myKey.SetValue("ManualInstallSoftware", If(Chk_Options_DisableSilentInstallOfApps.Checked, "1", "0"))
        myKey.SetValue("KillPrograms", If(Chk_Options_AutoCloseAppsBeforeUpdate.Checked, "1", "0"))
        ' KillPrograms follows the box in both states and is not read back from the registry like
        ' the options further down.
        If Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True Then KillPrograms = True Else KillPrograms = False
        myKey.SetValue("EnableBeta", If(Chk_Options_EnableRallaTixBetas.Checked, "1", "0"))
        ' This value is negative: "1" means automatic updating is off, and the read-back turns it
        ' into PMPCAUTOUPDATE = False.
        myKey.SetValue("AutoUpdateDisabled", If(Chk_Options_DisableRallaTixSelfUpdater.Checked, "1", "0"))
        myKey.SetValue("MinimizeToTray", If(Chk_Options_MinimizeToTrayWhenMinimized.Checked, "1", "0"))
        myKey.SetValue("MinimizeToTrayUpdates", If(Chk_Options_MinimizeWhenPerformingUpdates.Checked, "1", "0"))
        ' The names AutoUpdateDisabled, MinimizeToTray, KeepContent, MinimizeToTrayUpdates,
        ' RestorePoint and DisableLogs are read back later in this method, so a rename has to be
        ' made in both places.
        myKey.SetValue("RestorePoint", If(Chk_Options_CreateRestorePoint.Checked, "1", "0"))
        myKey.SetValue("DisableLogs", If(Chk_Options_DisableLogFile.Checked, "1", "0"))
        myKey.SetValue("KeepContent", If(Chk_Options_DontDeleteAppInstallers.Checked, "1", "0"))
        myKey.SetValue("MinimizeToTrayOnClose", If(Chk_Options_MinimizeToTrayWhenClosed.Checked, "1", "0"))
        myKey.SetValue("EnableVerboseLogging", If(Chk_Options_EnableVerboseLogging.Checked, "1", "0"))
        myKey.SetValue("ITProDownloadOnly", If(Chk_Options_DownloadOnlyMode.Checked, "1", "0"))
        myKey.SetValue("Install32BitAppsWhenAvailable", If(Chk_Options_Install32BitWhenAvailable.Checked, "1", "0"))
        myKey.SetValue("AutoStartOnOpen", If(Chk_Options_AutoStartUpdateOnOpen.Checked, "1", "0"))
        myKey.SetValue("DisableAutoCollapsingOfGroups", If(Chk_Options_DisableAutoCollapsingOfGroups.Checked, "1", "0"))
        myKey.SetValue("DisableAutoCheckingAllApps", If(Chk_Options_DisableAutoUpdatingAllApps.Checked, "1", "0"))
        myKey.SetValue("AppendComputerNameToLog", If(Chk_Options_AppendComputerNameToLog.Checked, "1", "0"))
        ' Unlike the registry values, the shortcut is applied on every save in both states. It
        ' runs whether or not the key could be opened.
        If Chk_Options_CreateDesktopShortcut.Checked = True Then DesktopShortCut(True)
        If Chk_Options_CreateDesktopShortcut.Checked = False Then DesktopShortCut(False)

        ' The globals below are set from the key, which now holds the boxes' states.
        If myKey IsNot Nothing Then
            ' A missing value reads as Nothing, which does not equal "1". Each line sets its
            ' global in both states.
            If myKey.GetValue("AutoUpdateDisabled") = "1" Then PMPCAUTOUPDATE = False Else PMPCAUTOUPDATE = True
            If myKey.GetValue("MinimizeToTray") = "1" Then MinimizeToTray = True Else MinimizeToTray = False
            If myKey.GetValue("KeepContent") = "1" Then KeepContent = True Else KeepContent = False
            If myKey.GetValue("MinimizeToTrayUpdates") = "1" Then MinimizeToTrayUpdates = True Else MinimizeToTrayUpdates = False
            ' Registry value names are case-insensitive, so "restorepoint" reads the
            ' "RestorePoint" value written above.
            If myKey.GetValue("restorepoint") = "1" Then RestorePointCreate = True Else RestorePointCreate = False
            If myKey.GetValue("DisableLogs") = "1" Then DisableLogs = True Else DisableLogs = False
            ' The drop-down text is stored as shown, with no check against a list of languages.
            myKey.SetValue("Language", ComboBox_Options_Language.Text)
            ' Language is assigned before the definitions are reloaded, so anything read during
            ' GetDefinitions sees the new choice. The reload happens only when LanguageChange is
            ' set, and clears it.
            Language = ComboBox_Options_Language.Text
            If LanguageChange = True Then GetDefinitions()
            LanguageChange = False
            ' DirectoryExists returns False for Nothing or an empty path. With the box checked but
            ' no existing folder, nothing is written and any stored LogPath is kept.
            If My.Computer.FileSystem.DirectoryExists(RallaTixLogFolder) = True Then
                If Chk_Options_LogSaveFolder.Checked = True Then
                    myKey.SetValue("LogPath", RallaTixLogFolder)
                End If
            End If
            If Chk_Options_LogSaveFolder.Checked = False Then
                ' DeleteValue throws ArgumentException when the value is absent, so it is called
                ' only when a value reads back. In VB an empty string compares equal to Nothing,
                ' so an empty stored value is left in place.
                If Not myKey.GetValue("LogPath") = Nothing Then
                    myKey.DeleteValue("LogPath")
                End If
            End If
            If Chk_Options_LogSaveFolder.Checked = False Then
                Chk_Options_LogSaveFolder.Text = ".\RallaTix.log"
                If Chk_Options_AppendComputerNameToLog.Checked = True Then Chk_Options_LogSaveFolder.Text = ".\RallaTix-" & My.Computer.Name.ToString & ".log"
            End If
            ' With the box cleared, the log goes back to the program's folder, as at a start
            ' with no LogPath stored; its name carries the computer name when that option is ticked.
            If Chk_Options_LogSaveFolder.Checked = False Then
                RallaTixLogFolder = My.Application.Info.DirectoryPath
            End If
            RallaTixLogFile = RallaTixLogFolder & "\RallaTix.log"
            If Chk_Options_AppendComputerNameToLog.Checked = True Then RallaTixLogFile = RallaTixLogFolder & "\RallaTix-" & My.Computer.Name.ToString & ".log"
            ' Close releases the handle and writes out the changes made above. It is reached only
            ' when the key was opened.
            myKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Puts every option back to its default: each option box cleared, the language English,
    ''' the three colours and the download folder their defaults, then saves them once.
    ''' </summary>
    Private Sub Btn_Options_ResetAll_Click(sender As Object, e As EventArgs) Handles Btn_Options_ResetAll.Click
        FirstOptionsCheck = True
        For Each c As Control In Panel_Main_Options.Controls
            If TypeOf c Is FlowLayoutPanel Then
                For Each child As Control In c.Controls
                    If TypeOf child Is CheckBox AndAlso child.Name.StartsWith("Chk_Options_") Then DirectCast(child, CheckBox).Checked = False
                Next
            End If
        Next
        ComboBox_Options_Language.Text = "English"
        ' Cleared colour boxes put their default colours back, as a click that clears them does.
        Chk_Options_UpdatedAppColor_CheckedChanged(sender, e)
        Chk_Options_OutdatedAppColor_CheckedChanged(sender, e)
        Chk_Options_AppPanelBackcolor_Click(sender, e)
        If Not Chk_Options_ITCacheMode.Checked Then
            Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaTix\Options").DeleteValue("DownloadPath", False)
            DownloadPath = Mid(System.Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) + "RallaTixUpdates"
            Chk_Options_DownloadPathChange.Text = String.Format("{0}: {1}", Translate("Cache"), DownloadPath)
        Else
            ' The cache mode stays while its folder exists, and with it the installers it keeps.
            Chk_Options_DontDeleteAppInstallers.Checked = True
        End If
        FirstOptionsCheck = False
        CombinedOptions(sender, e)
    End Sub
End Class
