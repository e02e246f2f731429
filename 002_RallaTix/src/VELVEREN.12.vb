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
    ''' string "1". A checked box writes it and an unchecked box writes nothing, so a "1" stored by
    ''' an earlier save stays after the box is cleared. LogSaveLocation is the only value this
    ''' method removes.
    ''' </summary>
    Sub Options()
        Dim myKey As RegistryKey
        ' With writable True, OpenSubKey returns Nothing when the key does not exist and throws
        ' SecurityException when write access is denied. The SetValue calls below run before the
        ' Nothing check further down, so they need the key to be present already.
        myKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaTix\Options", True)
        If Chk_Options_DeleteDesktopShortcuts.Checked = True Then myKey.SetValue("RemoveIcons", "1")
        If Chk_Options_DisableSilentInstallOfApps.Checked = True Then myKey.SetValue("ManualInstallSoftware", "1")
        If AutoRunWindowsUpdates.Checked = True Then myKey.SetValue("AutoRunWindowsUpdates", "1")
        If Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True Then myKey.SetValue("KillPrograms", "1")
        ' KillPrograms follows the box in both states and is not read back from the registry like
        ' the options further down.
        If Chk_Options_AutoCloseAppsBeforeUpdate.Checked = True Then KillPrograms = True Else KillPrograms = False
        If Chk_Options_EnableRallaTixBetas.Checked = True Then myKey.SetValue("EnableBeta", "1")
        If Disableinitialwindowsupdatescan_chk.Checked = True Then myKey.SetValue("DisableInitialScan", "1")
        If SkipAdobeReader_Chk.Checked = True Then myKey.SetValue("SkipAdobeReader", "1")
        If SkipAdobeFlashActiveX_CHK.Checked Then myKey.SetValue("SkipAdobeFlashPlugin", "1")
        If SkipAdobeFlashPlugin_CHK.Checked = True Then myKey.SetValue("SkipAdobeFlashAX", "1")
        If SkipAdobeAIR_CHK.Checked = True Then myKey.SetValue("SkipAdobeAir", "1")
        If SkipAdobeShockwave_Chk.Checked = True Then myKey.SetValue("SkipAdobeShockwave", "1")
        If SkipFirefox_Chk.Checked = True Then myKey.SetValue("SkipMozillaFirefox", "1")
        If SkipJRE_Chk.Checked = True Then myKey.SetValue("SkipOracleJRE", "1")
        If SkipJREx64_Chk.Checked = True Then myKey.SetValue("SkipOracleJREx64", "1")
        If SkipJRE8x86_Chk.Checked = True Then myKey.SetValue("SkipOracleJRE8", "1")
        If SkipJRE8x64_Chk.Checked = True Then myKey.SetValue("SkipOracleJRE8x64", "1")
        If SkipQuickTime_Chk.Checked = True Then myKey.SetValue("SkipAppleQuicktime", "1")
        If SkipItunes_Chk.Checked = True Then myKey.SetValue("SkipAppleiTunes", "1")
        If SkipSKype_Chk.Checked = True Then myKey.SetValue("SkipSkype", "1")
        If SkipSilverlight_CHK.Checked = True Then myKey.SetValue("SkipMicrosoftSilverlight", "1")
        If SkipChrome_Chk.Checked = True Then myKey.SetValue("SkipGoogleChrome", "1")
        If SkipCCleaner_CHK.Checked = True Then myKey.SetValue("SkipPiriformCCleaner", "1")
        ' This value is negative: "1" means automatic updating is off, and the read-back turns it
        ' into PMPCAUTOUPDATE = False.
        If Chk_Options_DisableRallaTixSelfUpdater.Checked = True Then myKey.SetValue("AutoUpdateDisabled", "1")
        If Chk_Options_MinimizeToTrayWhenMinimized.Checked = True Then myKey.SetValue("MinimizeToTray", "1")
        If Chk_Options_MinimizeWhenPerformingUpdates.Checked = True Then myKey.SetValue("MinimizeToTrayUpdates", "1")
        ' The names AutoUpdateDisabled, MinimizeToTray, KeepContent, MinimizeToTrayUpdates,
        ' RestorePoint and DisableLogs are read back later in this method, so a rename has to be
        ' made in both places.
        If Chk_Options_CreateRestorePoint.Checked = True Then myKey.SetValue("RestorePoint", "1")
        If Chk_Options_DisableLogFile.Checked Then myKey.SetValue("DisableLogs", "1")
        If CHK_Restart.Checked Then myKey.SetValue("AlwaysRestart", "1")
        If CHK_Shutdown.Checked Then myKey.SetValue("AlwaysShutdown", "1")
        If Chk_Options_DontDeleteAppInstallers.Checked Then myKey.SetValue("KeepContent", "1")
        If Skip7Zip_Chk.Checked Then myKey.SetValue("Skip7Zip", "1")
        If SkipAudacity_Chk.Checked Then myKey.SetValue("SkipAudacity", "1")
        If SkipAutoHotKey_Chk.Checked Then myKey.SetValue("SkipAutoHotkey", "1")
        If SkipAnyVideoConverter_chk.Checked Then myKey.SetValue("SkipAnyVideoConverter", "1")
        If SkipCDBurnerXP_Chk.Checked Then myKey.SetValue("SkipCDBurnerXP", "1")
        If SkipCoreFTP_Chk.Checked Then myKey.SetValue("SkipCoreFTP", "1")
        If SkipCPU_Z_Chk.Checked Then myKey.SetValue("SkipCPUZ", "1")
        If SkipDAEMON_Chk.Checked Then myKey.SetValue("SkipDAEMON", "1")
        If SkipDavMail_Chk.Checked Then myKey.SetValue("SkipDavMail", "1")
        If SkipEditPad_Chk.Checked Then myKey.SetValue("SkipEditPad", "1")
        If SkipEvernote_Chk.Checked Then myKey.SetValue("SkipEvernote", "1")
        If SkipFeedDemon_Chk.Checked Then myKey.SetValue("SkipFeedDemon", "1")
        If SkipFileZilla_Chk.Checked Then myKey.SetValue("SkipFileZilla", "1")
        If SkipAdobeFlashPlugin_CHK.Checked Then myKey.SetValue("SkipFlashAX", "1")
        If SkipAdobeFlashActiveX_CHK.Checked Then myKey.SetValue("SkipFlashPL", "1")
        If SkipFooBar_Chk.Checked Then myKey.SetValue("SkipFooBar", "1")
        If SkipFoxit_Chk.Checked Then myKey.SetValue("SkipFoxit", "1")
        If SkipFreeDM_Chk.Checked Then myKey.SetValue("SkipFDM", "1")
        If SkipFTPRush_Chk.Checked Then myKey.SetValue("SkipFTPRush", "1")
        If SkipGIMP_Chk.Checked Then myKey.SetValue("SkipGIMP", "1")
        If SkipGlary_Chk.Checked Then myKey.SetValue("SkipGlary", "1")
        If SkipGoogleEarth_Chk.Checked Then myKey.SetValue("SkipEarth", "1")
        If SkipHWMonitor_Chk.Checked Then myKey.SetValue("SkipHWMonitor", "1")
        If SkipiCloud_Chk.Checked Then myKey.SetValue("SkipiCloud", "1")
        If SkipIMGBurn_Chk.Checked Then myKey.SetValue("SkipImgburn", "1")
        If SkipIrFanView_chk.Checked Then myKey.SetValue("SkipIrFanView", "1")
        If SkipKeePass_Chk.Checked Then myKey.SetValue("SkipKeePass", "1")
        If SkipKlite_Chk.Checked Then myKey.SetValue("SkipKlite", "1")
        If SkipLaunchy_Chk.Checked Then myKey.SetValue("SkipLaunchy", "1")
        If SkipLibreOffice_Chk.Checked Then myKey.SetValue("SkipLibreOffice", "1")
        If SkipMagicISO_Chk.Checked Then myKey.SetValue("SkipMagicISO", "1")
        If SkipMalwareBytes_Chk.Checked Then myKey.SetValue("SkipMalwarebytes", "1")
        If SkipMalwarebytesAE_Chk.Checked Then myKey.SetValue("SkipMalwarebytesAE", "1")
        If SkipMediaPC_Chk.Checked Then myKey.SetValue("SkipMPC", "1")
        If SkipMediaInfo_Chk.Checked Then myKey.SetValue("SkipMediaInfo", "1")
        If SkipMSE_Chk.Checked Then myKey.SetValue("SkipMSE", "1")
        If SkipNokiaPC_Chk.Checked Then myKey.SetValue("SkipNokiaPC", "1")
        If SkipNokiaOVI_CHk.Checked Then myKey.SetValue("SkipNokiaOVI", "1")
        If SkipNotepadplus_Chk.Checked Then myKey.SetValue("SkipNotePadPlus", "1")
        If SkipNoteTab_Chk.Checked Then myKey.SetValue("SkipNoteTab", "1")
        If SkipOpenOffice_Chk.Checked Then myKey.SetValue("SkipOpenOffice", "1")
        If SkipOpera_Chk.Checked Then myKey.SetValue("SkipOpera", "1")
        If SkipOrgin_Chk.Checked Then myKey.SetValue("SkipOrgin", "1")
        If SkipPaintNET_Chk.Checked Then myKey.SetValue("SkipPaintNET", "1")
        If SkipPDFEdit_Chk.Checked Then myKey.SetValue("SkipPDFedit", "1")
        If SkipPicasa_Chk.Checked Then myKey.SetValue("SkipPicasa", "1")
        If SkipPidgin_Chk.Checked Then myKey.SetValue("SkipPidgin", "1")
        If SkipPnotes_chk.Checked Then myKey.SetValue("SkipPNotes", "1")
        If SkipPotPlayer_Chk.Checked Then myKey.SetValue("SkipPotplayer", "1")
        If SkipProcessHacker_Chk.Checked Then myKey.SetValue("SkipProcessHacker", "1")
        If SkipPureSync_Chk.Checked Then myKey.SetValue("SkipPureSync", "1")
        If SkipQTorrect_Chk.Checked Then myKey.SetValue("SkipqBittorrent", "1")
        If SkipRealPlayer_Chk.Checked Then myKey.SetValue("SkipRealPlayer", "1")
        If SkipRevo_Chk.Checked Then myKey.SetValue("SkipRevo", "1")
        If SkipSafari_Chk.Checked Then myKey.SetValue("SkipSafari", "1")
        If SkipSamsungKIES_CHK.Checked Then myKey.SetValue("SkipSamsungKIES", "1")
        If SkipSandBoxie_Chk.Checked Then myKey.SetValue("SkipSandboxie", "1")
        If SkipSCCM07_Chk.Checked Then myKey.SetValue("SkipSCCM07", "1")
        If SkipSST_Chk.Checked Then myKey.SetValue("SkipSST", "1")
        If SkipSMPlayer_Chk.Checked Then myKey.SetValue("SkipSMPlayer", "1")
        If SkipSonyPC_Chk.Checked Then myKey.SetValue("SkipSonyPC", "1")
        If SkipSpybot_Chk.Checked Then myKey.SetValue("SkipSpybot", "1")
        If SkipSUPERAntiSpyware_Chk.Checked Then myKey.SetValue("SkipSuperAntiSpyware", "1")
        If SkipTeamViewer_Chk.Checked Then myKey.SetValue("SkipTeamViewer", "1")
        If SkipThunderBird_Chk.Checked Then myKey.SetValue("SkipThunderbird", "1")
        If SkipToroiseSVN_Chk.Checked Then myKey.SetValue("SkipTortoiseSVN", "1")
        If SkipUnchecky_chk.Checked Then myKey.SetValue("SkipUnchecky", "1")
        If SkipUplayer_Chk.Checked Then myKey.SetValue("SkipUplayer", "1")
        If SkipVirtualBox_Chk.Checked Then myKey.SetValue("SkipVirtualBox", "1")
        If SkipVLCMedia_Chk.Checked Then myKey.SetValue("SkipVLCMedia", "1")
        If SkipWhoCrashed_Chk.Checked Then myKey.SetValue("SkipWhoCrashed", "1")
        If SkipµTorrent_Chk.Checked Then myKey.SetValue("SkipµTorrent", "1")
        If SkipWinAMP_Chk.Checked Then myKey.SetValue("SkipWinamp", "1")
        If SkipWinDirStat_Chk.Checked Then myKey.SetValue("SkipWinDirStat", "1")
        If SkipWindowsRepair_Chk.Checked Then myKey.SetValue("SkipWindowsRepair", "1")
        If SkipWinRAR_Chk.Checked Then myKey.SetValue("SkipWinrar", "1")
        If SkipWinSCP_Chk.Checked Then myKey.SetValue("SkipWinSCP", "1")
        If SkipWireShark_Chk.Checked Then myKey.SetValue("SkipWireshark", "1")
        If SkipWiseRegistry_Chk.Checked Then myKey.SetValue("SkipWiseRegsitry", "1")
        If SkipWorldWideTelescope_CHK.Checked Then myKey.SetValue("SkipWorldWideTelescope", "1")
        If SkipYahooMsg_Chk.Checked Then myKey.SetValue("SkipYahooMSG", "1")
        If SkipPeaZip.Checked Then myKey.SetValue("SkipPeaZip", "1")
        If Skipzoner_chk.Checked Then myKey.SetValue("SkipZoner", "1")
        If SkipClassicShell_Chk.Checked Then myKey.SetValue("SkipClassicShell", "1")
        If SkipAvant_chk.Checked Then myKey.SetValue("SkipAvantBrowser", "1")
        If skipAVGFree_chk.Checked Then myKey.SetValue("SkipAVGFree", "1")
        If skipSumatraPDF_Chk.Checked Then myKey.SetValue("SkipSumatraPDF", "1")
        If SkipTeamSPeak_chk.Checked Then myKey.SetValue("SkipTeamSpeak", "1")
        If SkipMP3Tag_Chk.Checked Then myKey.SetValue("SkipMP3Tag", "1")
        If SkipJetAudio.Checked Then myKey.SetValue("SkipjetAudioBasic", "1")
        If SkipGOMPlayer.Checked Then myKey.SetValue("SkipGOMPlayer", "1")
        If SkipeMule.Checked Then myKey.SetValue("SkipeMule", "1")
        If skipvuze_chk.Checked Then myKey.SetValue("SkipVuze", "1")
        If SkipownCloud.Checked Then myKey.SetValue("SkipownCloud", "1")
        If SkipPutty_Chk.Checked Then myKey.SetValue("SkipPuTTy", "1")
        If SkipDriverBooster_Chk.Checked Then myKey.SetValue("SkipDriverBooster", "1")
        If SkipTeraCopy_Chk.Checked Then myKey.SetValue("SkipTeraCopy", "1")
        If SkipWinUAE_Chk.Checked Then myKey.SetValue("SkipWinUAE", "1")
        ' Unlike the registry values, the shortcut is applied on every save in both states. It
        ' runs whether or not the key could be opened.
        If DesktopShortcut_Chk.Checked = True Then DesktopShortCut(True)
        If DesktopShortcut_Chk.Checked = False Then DesktopShortCut(False)

        ' The globals below are set from the key, not from the boxes, so a "1" left from an
        ' earlier save still takes effect here.
        If myKey IsNot Nothing Then
            ' A missing value reads as Nothing, which does not equal "1". These four lines only
            ' move their global one way and leave it unchanged otherwise. The restore-point and
            ' log lines below set both states.
            If myKey.GetValue("AutoUpdateDisabled") = "1" Then PMPCAUTOUPDATE = False
            If myKey.GetValue("MinimizeToTray") = "1" Then MinimizeToTray = True
            If myKey.GetValue("KeepContent") = "1" Then KeepContent = True
            If myKey.GetValue("MinimizeToTrayUpdates") = "1" Then MinimizeToTrayUpdates = True
            ' Registry value names are case-insensitive, so "restorepoint" reads the
            ' "RestorePoint" value written above.
            If myKey.GetValue("restorepoint") = "1" Then RestorePointCreate = True Else RestorePointCreate = False
            If myKey.GetValue("DisableLogs") = "1" Then DisableLogs = True Else DisableLogs = False
            ' The drop-down text is stored as shown, with no check against a list of languages.
            myKey.SetValue("Language", ComboBox_Options_Language.Text)
            ' Language is assigned before the definitions are reloaded, so anything read during
            ' GetDefinitions sees the new choice. The reload happens only when LanguageChange is
            ' set.
            Language = ComboBox_Options_Language.Text
            If LanguageChange = True Then GetDefinitions()
            ' DirectoryExists returns False for Nothing or an empty path. With the box checked but
            ' no existing folder, nothing is written and any stored LogSaveLocation is kept.
            If My.Computer.FileSystem.DirectoryExists(LogSavePath) = True Then
                If SaveLog_CHK.Checked = True Then
                    myKey.SetValue("LogSaveLocation", LogSavePath)
                End If
            End If
            If SaveLog_CHK.Checked = False Then
                ' DeleteValue throws ArgumentException when the value is absent, so it is called
                ' only when a value reads back. In VB an empty string compares equal to Nothing,
                ' so an empty stored value is left in place.
                If Not myKey.GetValue("LogSaveLocation") = Nothing Then
                    myKey.DeleteValue("LogSaveLocation")
                End If
            End If
            If SaveLog_CHK.Checked = False Then
                SaveLog_CHK.Text = "Log save location"
            End If
            ' With LogSavePath set to Nothing, a later save with the box checked writes no
            ' location until a folder is chosen again, because the DirectoryExists test above
            ' fails.
            If SaveLog_CHK.Checked = False Then
                LogSavePath = Nothing
            End If
            ' Close releases the handle and writes out the changes made above. It is reached only
            ' when the key was opened.
            myKey.Close()
        End If
    End Sub
End Class
