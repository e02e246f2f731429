' Builds the captions of the form's software checkboxes by adding a version string to each one,
' then tags three entries with a language code. Most captions are rebuilt from their own current
' text, a space and a version field declared elsewhere in the partial class. A few are rebuilt
' wholly from a separate name field. The version fields must already hold their values when this
' runs, because each caption copies the string it finds at that moment. If a version field is
' Nothing, String concatenation treats it as empty, and the caption ends with a trailing space.
Imports Microsoft.Win32.TaskScheduler

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every assignment writes to a different checkbox, except the three captions that the language
    ''' checks at the end extend. So the order of the assignments only matters for those three. Most
    ''' lines read the caption they are about to overwrite, so a second call would add a second
    ''' version after the first. Lines built from a Name field give the same result however often
    ''' they run.
    ''' </summary>
    Public Sub RenameOther()
        ' Appending lines treat the designer caption as the base name. For a caption "Name" and a
        ' version field holding "v", the result is "Name v".
        Chk_360TotalSecurity.Text = Chk_360TotalSecurity.Text + " " + ThreeSixtyTotalSecurityVer

        Chk_8GadgetPack.Text = Chk_8GadgetPack.Text + " " + EightGadgetVer

        Chk_AdobeAir.Text = Chk_AdobeAir.Text + " " + AirVer
        Chk_AdobeReader.Text = Chk_AdobeReader.Text + " " + AcrobatReaderDCVer
        Chk_AdvancedIPScanner.Text = Chk_AdvancedIPScanner.Text + " " + AdvancedIPScannerVer
        Chk_AdvancedSystemCare.Text = Chk_AdvancedSystemCare.Text + " " + AdvancedSystemCareVer
        ' Checkboxes for portable builds read fields ending in VerPortable, which are kept apart
        ' from the installer version fields. So a tool offered both ways can show two different
        ' numbers.
        Chk_PortableAdwCleaner.Text = Chk_PortableAdwCleaner.Text + " " + AdwCleanerVerPortable
        Chk_AIMP.Text = Chk_AIMP.Text + " " + AIMP3Ver
        Chk_AmazonMusic.Text = Chk_AmazonMusic.Text + " " + AmazonMusicVer
        Chk_AngryIPScanner.Text = Chk_AngryIPScanner.Text + " " + AngryIPScannerVer
        Chk_PortableASSSDBenchmark.Text = Chk_PortableASSSDBenchmark.Text + " " + ASSSDBenchmarkVerPortable
        Chk_Audacity.Text = Chk_Audacity.Text + " " + AudacityVer
        Chk_autohotkey.Text = Chk_autohotkey.Text + " " + AutoHotkeyVer
        Chk_AutoRunOrganizer.Text = Chk_AutoRunOrganizer.Text + " " + AutoRunOrganizerVer
        Chk_AvastAntivirus.Text = Chk_AvastAntivirus.Text + " " + AvastAntivirusVer

        Chk_Bandizip.Text = Chk_Bandizip.Text + " " + BandizipVer
        Chk_Brackets.Text = Chk_Brackets.Text + " " + BracketsVer

        Chk_CamStudio.Text = Chk_CamStudio.Text + " " + CamStudioVer
        Chk_PortableCCleaner.Text = Chk_PortableCCleaner.Text + " " + CCleanerVerPortable
        Chk_OpenShell.Text = Chk_OpenShell.Text + " " + ClassicShellVer
        Chk_Codeblocks.Text = Chk_Codeblocks.Text + " " + CodeblocksVer
        Chk_PortableComboFix.Text = Chk_PortableComboFix.Text + " " + ComboFixVerPortable
        Chk_CopyHandler.Text = Chk_CopyHandler.Text + " " + CopyHandlerVer
        ' The caption is rebuilt from CPUZName and CPUZVer instead of the checkbox's own Text.
        ' This replaces the whole label rather than growing it, so it is unaffected by whatever
        ' caption the control had before.
        Chk_CPUZ.Text = CPUZName + " " + CPUZVer
        Chk_CrystalDiskInfo.Text = Chk_CrystalDiskInfo.Text + " " + CrystalDiskInfoVer
        Chk_CrystalDiskMark.Text = Chk_CrystalDiskMark.Text + " " + CrystalDiskMarkVer

        Chk_PortableDDU.Text = Chk_PortableDDU.Text + " " + DDUVerPortable
        Chk_PortableDefraggler.Text = Chk_PortableDefraggler.Text + " " + DefragglerVerPortable
        Chk_PortableDesktopOK.Text = Chk_PortableDesktopOK.Text + " " + DesktopOKVerPortable
        ' The x64 DesktopOK checkbox reuses DesktopOKVerPortable from the line above, so both
        ' checkboxes always show the same version.
        Chk_PortableDesktopOKx64.Text = Chk_PortableDesktopOKx64.Text + " " + DesktopOKVerPortable
        Chk_Discord.Text = Chk_Discord.Text + " " + DiscordVer
        Chk_DiskCheckup.Text = Chk_DiskCheckup.Text + " " + DiskCheckupVer
        Chk_DoNotSpy10.Text = Chk_DoNotSpy10.Text + " " + DoNotSpy10Ver
        Chk_PortableDOSBox.Text = Chk_PortableDOSBox.Text + " " + DOSBoxVerPortable
        ' The version field is spelled DriverBootserVer. A rename must match its declaration in
        ' the rest of the class.
        Chk_DriverBooster.Text = Chk_DriverBooster.Text + " " + DriverBootserVer
        Chk_DriverEasy.Text = Chk_DriverEasy.Text + " " + DriverEasyVer
        Chk_Dropbox.Text = Chk_Dropbox.Text + " " + DropboxVer
        Chk_PortableDShutdown.Text = Chk_PortableDShutdown.Text + " " + DShutdownVerPortable

        Chk_EditPadLite.Text = Chk_EditPadLite.Text + " " + EditPadLiteVer
        Chk_eMClient.Text = Chk_eMClient.Text + " " + eMClientVer
        Chk_eMule.Text = Chk_eMule.Text + " " + eMuleVer
        Chk_Etcher.Text = Chk_Etcher.Text + " " + EtcherVer
        Chk_Evernote.Text = Chk_Evernote.Text + " " + EvernoteVer
        Chk_ExactAudioCopy.Text = Chk_ExactAudioCopy.Text + " " + ExactAudioCopyVer

        Chk_FastStoneImageViewer.Text = Chk_FastStoneImageViewer.Text + " " + FastStoneImageViewerVer
        Chk_Fiddler.Text = Chk_Fiddler.Text + " " + FiddlerVer
        Chk_Foobar2000.Text = Chk_Foobar2000.Text + " " + Foobar2000Ver
        Chk_FoxitReader.Text = Chk_FoxitReader.Text + " " + FoxitReaderVer
        Chk_FreemakeVideoConverter.Text = Chk_FreemakeVideoConverter.Text + " " + FreemakeVideoConverterVer
        Chk_FreeStudio.Text = Chk_FreeStudio.Text + " " + FreeStudioVer
        Chk_Frhed.Text = Chk_Frhed.Text + " " + FrhedVer
        Chk_PortableGeekUninstaller.Text = Chk_PortableGeekUninstaller.Text + " " + GeekUninstallerVerPortable
        Chk_Gimp.Text = Chk_Gimp.Text + " " + GimpVer
        Chk_GlaryUtilities.Text = Chk_GlaryUtilities.Text + " " + GlaryUtilitiesVer
        Chk_GlassWire.Text = Chk_GlassWire.Text + " " + GlassWireVer
        Chk_GOGGalaxy.Text = Chk_GOGGalaxy.Text + " " + GOGGalaxyVer
        Chk_GOMPlayer.Text = Chk_GOMPlayer.Text + " " + GOMPlayerVer
        Chk_GoogleDrive.Text = Chk_GoogleDrive.Text + " " + GoogleDriveVer
        Chk_Gpg4win.Text = Chk_Gpg4win.Text + " " + Gpg4winVer
        Chk_PortableGPUZ.Text = Chk_PortableGPUZ.Text + " " + GPUZVerPortable
        Chk_Greenshot.Text = Chk_Greenshot.Text + " " + GreenshotVer

        Chk_HashTab.Text = Chk_HashTab.Text + " " + HashTabVer
        Chk_HostsMan.Text = Chk_HostsMan.Text + " " + HostsManVer
        Chk_HotspotShield.Text = Chk_HotspotShield.Text + " " + HotspotVer
        Chk_HWiNFO32.Text = Chk_HWiNFO32.Text + " " + HWiNFO32Ver
        Chk_HWiNFO64.Text = Chk_HWiNFO64.Text + " " + HWiNFO64Ver
        ' This line is like the CPU-Z one above: HWMonitorName fully replaces the caption, with
        ' HWMonitorVer after a space.
        Chk_CPUIDHWMonitor.Text = HWMonitorName + " " + HWMonitorVer

        Chk_Icloud.Text = Chk_Icloud.Text + " " + IcloudVer
        Chk_Imgburn.Text = Chk_Imgburn.Text + " " + ImgBurnVer
        Chk_PortableInSpectre.Text = Chk_PortableInSpectre.Text + " " + InSpectreVerPortable
        Chk_IObitMalwareFighter.Text = Chk_IObitMalwareFighter.Text + " " + IObitMalwareFighterVer
        Chk_IObitUninstaller.Text = Chk_IObitUninstaller.Text + " " + IObitUninstallerVer

        Chk_jetAudioBasic.Text = Chk_jetAudioBasic.Text + " " + JetAudioVer

        Chk_KeePass.Text = Chk_KeePass.Text + " " + KeePassVer
        ' The K-Lite caption is replaced outright from KliteName and KliteVer, not appended to.
        Chk_Klite.Text = KliteName + " " + KliteVer

        Chk_LibreCAD.Text = Chk_LibreCAD.Text + " " + LibreCADVer
        Chk_LogitechSetPoint.Text = Chk_LogitechSetPoint.Text + " " + LogitechSetPointVer

        Chk_Malwarebytes.Text = Chk_Malwarebytes.Text + " " + MalwarebytesVer
        Chk_Maxthon.Text = Chk_Maxthon.Text + " " + MaxthonVer
        Chk_MediaInfo.Text = Chk_MediaInfo.Text + " " + MediaInfoVer
        Chk_MediaMonkey.Text = Chk_MediaMonkey.Text + " " + MediaMonkeyVer
        Chk_MP3Tag.Text = Chk_MP3Tag.Text + " " + Mp3tagVer
        Chk_MPC.Text = Chk_MPC.Text + " " + MPCVer
        Chk_mRemoteNG.Text = Chk_mRemoteNG.Text + " " + mRemoteNGVer
        Chk_MSIAfterburner.Text = Chk_MSIAfterburner.Text + " " + MSIAfterburnerVer
        Chk_Mumble.Text = Chk_Mumble.Text + " " + MumbleVer
        Chk_MusicBee.Text = Chk_MusicBee.Text + " " + MusicBeeVer
        Chk_MyPhoneExplorer.Text = Chk_MyPhoneExplorer.Text + " " + MyPhoneExplorerVer

        Chk_Nextcloud.Text = Chk_Nextcloud.Text + " " + NextcloudVer
        ' The lowercase chk_ prefix still resolves to the same control, because Visual Basic
        ' identifiers are not case-sensitive.
        chk_NoteTabLight.Text = chk_NoteTabLight.Text + " " + NoteTabLightVer
        Chk_NVDAScreenReader.Text = Chk_NVDAScreenReader.Text + " " + NVDAScreenReaderVer
        Chk_NvidiaPhysX.Text = Chk_NvidiaPhysX.Text + " " + NvidiaPhysxVer

        Chk_PortableOOShutUp.Text = Chk_PortableOOShutUp.Text + " " + OOShutUpVerPortable
        Chk_OpenOffice.Text = Chk_OpenOffice.Text + " " + OpenOfficeVer
        Chk_OpenShot.Text = Chk_OpenShot.Text + " " + OpenShotVer
        Chk_OpenVPN.Text = Chk_OpenVPN.Text + " " + OpenVPNVer
        ' Chk_EAApp gets its whole caption from OriginName and OriginVer. Changing the Origin
        ' fields therefore changes what this checkbox shows.
        Chk_EAApp.Text = OriginName + " " + OriginVer
        Chk_OwnCloud.Text = Chk_OwnCloud.Text + " " + owncloudVer

        Chk_Paint.Text = Chk_Paint.Text + " " + PaintVer
        Chk_PDFedit.Text = Chk_PDFedit.Text + " " + PdfeditVer
        Chk_PDFSamBasic.Text = Chk_PDFSamBasic.Text + " " + PDFSamBasicVer
        Chk_PDFViewer.Text = Chk_PDFViewer.Text + " " + PDFViewerVer
        Chk_PDFXChangeEditor.Text = Chk_PDFXChangeEditor.Text + " " + PDFXChangeEditorVer
        Chk_PicPick.Text = Chk_PicPick.Text + " " + PicPickVer
        Chk_Pidgin.Text = Chk_Pidgin.Text + " " + PidginVer
        Chk_PNotes.Text = Chk_PNotes.Text + " " + PNotesVer
        Chk_PrivacyEraser.Text = Chk_PrivacyEraser.Text + " " + PrivacyEraserVer
        Chk_PrivaZer.Text = Chk_PrivaZer.Text + " " + PrivaZerVer
        Chk_ProcessHacker.Text = Chk_ProcessHacker.Text + " " + ProcessHackerVer
        Chk_ProtonVPN.Text = Chk_ProtonVPN.Text + " " + ProtonVPNVer
        Chk_PureSync.Text = Chk_PureSync.Text + " " + PureSyncVer

        Chk_PortableRecuva.Text = Chk_PortableRecuva.Text + " " + RecuvaVerPortable
        Chk_RegistryLife.Text = Chk_RegistryLife.Text + " " + RegistryLifeVer
        Chk_RegOrganizer.Text = Chk_RegOrganizer.Text + " " + RegOrganizerVer
        Chk_Revo.Text = Chk_Revo.Text + " " + RevoVer
        Chk_PortableRKill.Text = Chk_PortableRKill.Text + " " + RKillVerPortable
        Chk_RogueKiller.Text = Chk_RogueKiller.Text + " " + RogueKillerVer
        ' Both RogueKiller portable checkboxes, x64 and x86, read RogueKillerVerPortable. A
        ' separate version per architecture would need a second field.
        Chk_PortableRogueKillerx64.Text = Chk_PortableRogueKillerx64.Text + " " + RogueKillerVerPortable
        Chk_PortableRogueKillerx86.Text = Chk_PortableRogueKillerx86.Text + " " + RogueKillerVerPortable
        Chk_RStudio.Text = Chk_RStudio.Text + " " + RStudioVer
        Chk_PortableRufus.Text = Chk_PortableRufus.Text + " " + RufusVerPortable

        ' SamsungKies3Name and SandboxiePlusName replace these two captions completely, like the
        ' other Name-based lines.
        Chk_SamsungKies.Text = SamsungKies3Name + " " + SamsungKies3Ver
        Chk_SanBoxie.Text = SandboxiePlusName + " " + SandboxiePlusVer
        Chk_SFXMaker.Text = Chk_SFXMaker.Text + " " + SFXMakerVer
        Chk_SimpleSystemTweaker.Text = Chk_SimpleSystemTweaker.Text + " " + SimpleSystemTweakerVer
        Chk_SmartDefrag.Text = Chk_SmartDefrag.Text + " " + SmartDefragVer
        Chk_SoftOrganizer.Text = Chk_SoftOrganizer.Text + " " + SoftOrganizerVer
        ' The Sony PC caption is likewise rebuilt from SonyPCName and SonyPCVer and does not
        ' depend on the previous text.
        Chk_SonyPC.Text = SonyPCName + " " + SonyPCVer
        Chk_PortableSpeccy.Text = Chk_PortableSpeccy.Text + " " + SpeccyVerPortable
        Chk_PortableSpeedyFox.Text = Chk_PortableSpeedyFox.Text + " " + SpeedyFoxVerPortable
        Chk_Spybot.Text = Chk_Spybot.Text + " " + SpybotVer
        Chk_Steam.Text = Chk_Steam.Text + " " + SteamVer
        Chk_StereoscopicPlayer.Text = Chk_StereoscopicPlayer.Text + " " + StereoscopicPlayerVer
        Chk_SubtitleEdit.Text = Chk_SubtitleEdit.Text + " " + SubtitleEditVer
        Chk_PortableSubtitleWorkshop.Text = Chk_PortableSubtitleWorkshop.Text + " " + SubtitleWorkshopVerPortable
        Chk_SUMo.Text = Chk_SUMo.Text + " " + SUMoVer
        Chk_SUPERAntiSpyware.Text = Chk_SUPERAntiSpyware.Text + " " + SuperAntiSpywareVer
        Chk_SyncBackFree.Text = Chk_SyncBackFree.Text + " " + SyncBackFreeVer
        Chk_PortableSysinternalsSuite.Text = Chk_PortableSysinternalsSuite.Text + " " + SysinternalsSuiteVerPortable

        Chk_PortableKasperskyTDSSKiller.Text = Chk_PortableKasperskyTDSSKiller.Text + " " + TDSSKillerVerPortable
        ' The field is spelled TeamVeiwerVer. This caption gets a second suffix later when the
        ' language selection matches, giving a form like "TeamViewer v (DE)".
        Chk_TeamViewer.Text = Chk_TeamViewer.Text + " " + TeamVeiwerVer
        Chk_Telegram.Text = Chk_Telegram.Text + " " + TelegramVer
        Chk_TeraCopy.Text = Chk_TeraCopy.Text + " " + TeraCopyVer
        Chk_PortableTorBrowser.Text = Chk_PortableTorBrowser.Text + " " + TorBrowserVerPortable
        Chk_TortoiseSVN.Text = Chk_TortoiseSVN.Text + " " + TortoiseSVNVer
        Chk_TreeSizeFree.Text = Chk_TreeSizeFree.Text + " " + TreeSizeFreeVer

        Chk_PortableUltimateWindowsTweaker.Text = Chk_PortableUltimateWindowsTweaker.Text + " " + UltimateWindowsTweakerVerPortable
        Chk_Unchecky.Text = Chk_Unchecky.Text + " " + UncheckyVer
        Chk_Unlocker.Text = Chk_Unlocker.Text + " " + UnlockerVer
        ' UPlayName overwrites the Uplay caption, so any designer text on this checkbox is
        ' discarded.
        Chk_Uplay.Text = UPlayName + " " + UPlayVer

        Chk_Viber.Text = Chk_Viber.Text + " " + ViberVer
        Chk_VirtualBox.Text = Chk_VirtualBox.Text + " " + VirtualBoxVer
        Chk_VMwareHC.Text = Chk_VMwareHC.Text + " " + VMwareHCVer

        ' A literal " (x64)" follows the version. With WaterfoxVer holding "v", a base caption
        ' "Waterfox" becomes "Waterfox v (x64)".
        Chk_Waterfox.Text = Chk_Waterfox.Text + " " + WaterfoxVer + " (x64)"
        Chk_WhoCrashed.Text = Chk_WhoCrashed.Text + " " + WhoCrashedVer
        ' Winamp's caption comes from WinampName and WinampVer rather than from Chk_WinAMP's own
        ' text.
        Chk_WinAMP.Text = WinampName + " " + WinampVer
        Chk_WinDirStat.Text = Chk_WinDirStat.Text + " " + WinDirStatVer
        Chk_WindowsRepair.Text = Chk_WindowsRepair.Text + " " + WindowsRepairVer
        Chk_PortableWindowsRepair.Text = Chk_PortableWindowsRepair.Text + " " + WindowsRepairVerPortable
        Chk_PortableWindowsUpdateMiniTool.Text = Chk_PortableWindowsUpdateMiniTool.Text + " " + WindowsUpdateMiniToolVerPortable
        Chk_WinMerge.Text = Chk_WinMerge.Text + " " + WinMergeVer
        ' HandBrake sits among the W entries. That position has no effect, since the line changes
        ' no other control.
        Chk_HandBrake.Text = Chk_HandBrake.Text + " " + HandBrakeVer
        Chk_WinSCP.Text = Chk_WinSCP.Text + " " + WinSCPVer
        Chk_WiseCare365.Text = Chk_WiseCare365.Text + " " + WiseCare365Ver
        Chk_WiseDiskCleaner.Text = Chk_WiseDiskCleaner.Text + " " + WiseDiskCleanerVer
        Chk_WiseFolderHider.Text = Chk_WiseFolderHider.Text + " " + WiseFolderHiderVer
        Chk_WiseProgramUninstall.Text = Chk_WiseProgramUninstall.Text + " " + WiseProgramUninstallerVer
        Chk_WiseRegistryCleaner.Text = Chk_WiseRegistryCleaner.Text + " " + WiseRegistryCleanerVer
        Chk_WorldWideTelescope.Text = Chk_WorldWideTelescope.Text + " " + WorldWideTelescopeVer
        Chk_WPSOffice.Text = Chk_WPSOffice.Text + " " + WPSOfficeVer
        Chk_PortableWSUSOfflineUpdates.Text = Chk_PortableWSUSOfflineUpdates.Text + " " + WSUSOfflineUpdatesVerPortable

        Chk_XMediaRecode.Text = Chk_XMediaRecode.Text + " " + XMediaRecodeVer
        Chk_XnView.Text = Chk_XnView.Text + " " + XnViewVer

        Chk_Zoner.Text = Chk_Zoner.Text + " " + ZonerPhotoVer


        ' The group after the blank lines follows the same append pattern. It adds further
        ' portable and installer entries whose captions also grow on every call.
        Chk_PortableAnyDeskPortable.Text = Chk_PortableAnyDeskPortable.Text + " " + AnyDeskVerPortable
        Chk_PortableAeroAdmin.Text = Chk_PortableAeroAdmin.Text + " " + AeroAdminVerPortable
        Chk_PortableBitdefenderUSB.Text = Chk_PortableBitdefenderUSB.Text + " " + BitdefenderUSBVerPortable
        Chk_AdvancedUninstallerPRO.Text = Chk_AdvancedUninstallerPRO.Text + " " + AdvancedUninstallerPROVer
        Chk_AnyDesk.Text = Chk_AnyDesk.Text + " " + AnyDeskVer

        Chk_AuslogicsDiskDefrag.Text = Chk_AuslogicsDiskDefrag.Text + " " + AuslogicsDiskDefragVer

        ' BitdefenderARVer is a separate field from BitdefenderUSBVerPortable above, so the rescue
        ' tool and the USB tool can show different versions.
        Chk_BitdefenderAR.Text = Chk_BitdefenderAR.Text + " " + BitdefenderARVer
        Chk_BleachBit.Text = Chk_BleachBit.Text + " " + BleachBitVer
        Chk_Blender.Text = Chk_Blender.Text + " " + BlenderVer

        Chk_Freeplane.Text = Chk_Freeplane.Text + " " + FreeplaneVer

        ' Like Waterfox, GitHub Desktop gets a fixed " (x64)" after its version string.
        Chk_GitHubDesktop.Text = Chk_GitHubDesktop.Text + " " + GitHubDesktopVer + " (x64)"

        Chk_ImageGlass.Text = Chk_ImageGlass.Text + " " + ImageGlassVer

        Chk_MusicBrainzPicard.Text = Chk_MusicBrainzPicard.Text + " " + MusicBrainzPicardVer

        Chk_OBSStudio.Text = Chk_OBSStudio.Text + " " + OBSStudioVer

        Chk_SABnzbd.Text = Chk_SABnzbd.Text + " " + SABnzbdVer

        Chk_ShareX.Text = Chk_ShareX.Text + " " + ShareXVer

        Chk_SpeedCrunch.Text = Chk_SpeedCrunch.Text + " " + SpeedCrunchVer

        ' The VNC server and viewer read separate fields, VNCServerVer and VNCViewerVer, so their
        ' numbers need not agree.
        Chk_VNCServer.Text = Chk_VNCServer.Text + " " + VNCServerVer
        Chk_VNCViewer.Text = Chk_VNCViewer.Text + " " + VNCViewerVer

        Chk_WinaeroTweaker.Text = Chk_WinaeroTweaker.Text + " " + WinaeroTweakerVer

        Chk_Windscribe.Text = Chk_Windscribe.Text + " " + WindscribeVer
        Chk_Zotero.Text = Chk_Zotero.Text + " " + ZoteroVer

        ' The 2022 redistributable checkboxes read Redist2017x86Ver and Redist2017x64Ver and then
        ' add an architecture tag. With a base caption "Redist" and a field holding "v", the
        ' result is "Redist v (x86)".
        Chk_Redist2022x86.Text = Chk_Redist2022x86.Text + " " + Redist2017x86Ver + " (x86)"
        Chk_Redist2022x64.Text = Chk_Redist2022x64.Text + " " + Redist2017x64Ver + " (x64)"

        ' The language tags run after the versions so that the code ends up as the last part of
        ' the caption. The selection is compared with Translate("German") rather than a literal,
        ' so the match follows whatever text Translate returns for that language name.
        If ComboBox_Options_Language.Text = Translate("German") Then
            Chk_AdobeReader.Text = Chk_AdobeReader.Text + " (DE)"
        End If

        ' Each check is a separate If, not ElseIf, so all five comparisons run. If the selected
        ' language matches none of them, the caption keeps only its version.
        If ComboBox_Options_Language.Text = Translate("French") Then
            Chk_AdobeReader.Text = Chk_AdobeReader.Text + " (FR)"
        End If

        ' The codes used are DE, FR, JA, ES and NL, each in parentheses after a space, for German,
        ' French, Japanese, Spanish and Dutch.
        If ComboBox_Options_Language.Text = Translate("Japanese") Then
            Chk_AdobeReader.Text = Chk_AdobeReader.Text + " (JA)"
        End If

        If ComboBox_Options_Language.Text = Translate("Spanish") Then
            Chk_AdobeReader.Text = Chk_AdobeReader.Text + " (ES)"
        End If

        ' Dutch is the last of the five checks for Adobe Reader. The block below repeats the same
        ' comparisons for another checkbox.
        If ComboBox_Options_Language.Text = Translate("Dutch") Then
            Chk_AdobeReader.Text = Chk_AdobeReader.Text + " (NL)"
        End If


        ' TeamViewer repeats the five comparisons. Its suffix is added to the caption that already
        ' carries TeamVeiwerVer.
        If ComboBox_Options_Language.Text = Translate("German") Then
            Chk_TeamViewer.Text = Chk_TeamViewer.Text + " (DE)"
        End If

        If ComboBox_Options_Language.Text = Translate("French") Then
            Chk_TeamViewer.Text = Chk_TeamViewer.Text + " (FR)"
        End If

        If ComboBox_Options_Language.Text = Translate("Japanese") Then
            Chk_TeamViewer.Text = Chk_TeamViewer.Text + " (JA)"
        End If

        If ComboBox_Options_Language.Text = Translate("Spanish") Then
            Chk_TeamViewer.Text = Chk_TeamViewer.Text + " (ES)"
        End If

        If ComboBox_Options_Language.Text = Translate("Dutch") Then
            Chk_TeamViewer.Text = Chk_TeamViewer.Text + " (NL)"
        End If


        ' Thunderbird gets no version anywhere in this method, so only a language code can be
        ' added. If its caption was "Thunderbird" and German is selected, it becomes "Thunderbird
        ' (DE)".
        If ComboBox_Options_Language.Text = Translate("German") Then
            Chk_Thunderbird.Text = Chk_Thunderbird.Text + " (DE)"
        End If

        If ComboBox_Options_Language.Text = Translate("French") Then
            Chk_Thunderbird.Text = Chk_Thunderbird.Text + " (FR)"
        End If

        If ComboBox_Options_Language.Text = Translate("Japanese") Then
            Chk_Thunderbird.Text = Chk_Thunderbird.Text + " (JA)"
        End If

        If ComboBox_Options_Language.Text = Translate("Spanish") Then
            Chk_Thunderbird.Text = Chk_Thunderbird.Text + " (ES)"
        End If

        If ComboBox_Options_Language.Text = Translate("Dutch") Then
            ' This is the last caption change in the method. After it, every caption set here
            ' holds its final text until something else rewrites it.
            Chk_Thunderbird.Text = Chk_Thunderbird.Text + " (NL)"
        End If

    End Sub


End Class
