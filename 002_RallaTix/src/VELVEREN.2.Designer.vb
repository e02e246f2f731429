Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        CType(Chk_Dropbox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Redist2022x64_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_eMule_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_DavMail_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SpeedCrunch_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_VMwareHC_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Discord_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Icloud_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_GitHubDesktop_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_VirtualBox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_mRemoteNG_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Freeplane_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_eMClient_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_TeamViewer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Nextcloud_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Brackets_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Wireshark_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ResilioSync_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_QBTorrent_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OwnCloud_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WinSCP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PDFViewer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CMake_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chk_WinDirStat_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OBSStudio_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_TortoiseSVN_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WhatsApp_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(CHk_SanBoxie_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_DriverEasy_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Frhed_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Codeblocks_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Gpg4win_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_RStudio_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Git_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CoreFTP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Putty_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_NotePad_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MusicBrainzPicard_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Viber_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chk_NoteTabLight_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Zotero_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_EditPadLite_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Thunderbird_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PDFXChangeEditor_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_XMediaRecode_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_FileZilla_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AdobeReader_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Telegram_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Mumble_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_XnView_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_TeamSpeak_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Pidgin_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CDBurnerXP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PNotes_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(CHk_MSSkype_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_XnViewMP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OpenShot_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Etcher_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Winrar_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MKVToolNix_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ExactAudioCopy_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SumatraPDF_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ShareX_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_LMMS_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_DriverBooster_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PDFSamBasic_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Imgburn_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SMPlayer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_FreeStudio_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WPSOffice_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Calibre_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HandBrake_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_FreemakeVideoConverter_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_DiskCheckup_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PDFedit_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HWiNFO32_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OpenOffice_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Evernote_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WinaeroTweaker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_LibreOffice_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HWiNFO64_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_FoxitReader_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AdvancedUninstallerPRO_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CrystalDiskMark_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CPUIDHWMonitor_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Unlocker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PeaZip_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CrystalDiskInfo_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MSIAfterburner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WhoCrashed_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CPUZ_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WindowsRepair_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Brave_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WinMerge_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PicPick_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Bandizip_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WinUAE_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WiseCare365_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Everything_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_BleachBit_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WiseRegistryCleaner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PrivacyEraser_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_StereoscopicPlayer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WiseFolderHider_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AuslogicsDiskDefrag_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_7Zip_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WiseProgramUninstall_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WiseDiskCleaner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AIMP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PrivaZer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SFXMaker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SimpleSystemTweaker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SoftOrganizer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Waterfox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_VLCPlayer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SubtitleEdit_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ProcessHacker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SyncBackFree_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_TeraCopy_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AmazonMusic_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_TreeSizeFree_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_GoogleChrome_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_WinAMP_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_UltraDefrag_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ProcessLasso_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_UltraSearch_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Unchecky_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_ProtonVPN_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Vivaldi_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Maxthon_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Eraser_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Audacity_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PureSync_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PotPlayer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_RegOrganizer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MozillaFirefox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_RegistryLife_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Revo_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Foobar2000_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MusicBee_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Fiddler_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_8GadgetPack_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_GOMPlayer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AdobeAir_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MP3Tag_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Opera_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Java8x64_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MozillaFirefoxESR_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_GlaryUtilities_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_iTunes_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SmartDefrag_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_IObitUninstaller_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MediaInfo_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_SUMo_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Greenshot_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_LogitechSetPoint_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AdvancedIPScanner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MultiCommander_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Java8x86_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_NVDAScreenReader_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_jetAudioBasic_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OpenVPN_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MediaMonkey_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HashTab_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_Klite_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_MPC_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_DoNotSpy10_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(CHk_CCleaner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_OpenShell_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HostsMan_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AdvancedSystemCare_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CamStudio_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_CopyHandler_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_HotspotShield_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_BOINC_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AutoRunOrganizer_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_autohotkey_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_AngryIPScanner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel_PortableSoftwareHeader.SuspendLayout()
        CType(PctBxPorableApps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PctBxExpandPortableApps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PctBxPortableApps, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel_PortableApps.SuspendLayout()
        CType(Chk_PortableBitdefenderUSB_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableAeroAdmin_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableAnyDeskPortable_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableOOShutUp_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableAdwCleaner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableRecuva_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableRKill_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableASSSDBenchmark_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableRogueKillerx86_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableRogueKillerx64_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableCCleaner_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableRufus_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableKasperskyTDSSKiller_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableSpeccy_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableComboFix_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableSpeedyFox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableSubtitleWorkshop_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDefraggler_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableSysinternalsSuite_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableInSpectre_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableTorBrowser_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDesktopOK_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableUltimateWindowsTweaker_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableGPUZ_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableWindowsRepair_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDesktopOKx64_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableWindowsUpdateMiniTool_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableGeekUninstaller_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableWSUSOfflineUpdates_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDDU_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDShutdown_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Chk_PortableDOSBox_ICO, System.ComponentModel.ISupportInitialize).BeginInit()
        FlowLayoutPanel_AppsMain.SuspendLayout()
        Panel_Main.SuspendLayout()
        Panel_Main_Options.SuspendLayout()
        FlowLayoutPanel2.SuspendLayout()
        FlowLayoutPanel3.SuspendLayout()
        Panel_Main_About.SuspendLayout()
        GroupBox_Version.SuspendLayout()
        CType(PictureBox_VersionInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_LogFile.SuspendLayout()
        CType(PictureBox_LogFile, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox_TechSupport.SuspendLayout()
        GroupBox_Contributors.SuspendLayout()
        GroupBox_CopyRight.SuspendLayout()
        Panel_Main_Website.SuspendLayout()
        Panel_Main_UpdateStatus.SuspendLayout()
        Panel_Main_Uninstaller.SuspendLayout()
        Panel_Main_Scheduler.SuspendLayout()
        CType(PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox_about, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox_scheduler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox_Uninstaller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox_Apps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox_Options, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(UpdateBtnImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'updater
        '
        Me.updater.WorkerReportsProgress = True
        Me.updater.WorkerSupportsCancellation = True
        '
        'BtnPerformUpdates
        '
        resources.ApplyResources(Me.BtnPerformUpdates, "BtnPerformUpdates")
        Me.BtnPerformUpdates.BackColor = System.Drawing.Color.White
        Me.BtnPerformUpdates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPerformUpdates.Name = "BtnPerformUpdates"
        Me.BtnPerformUpdates.TabStop = False
        Me.BtnPerformUpdates.UseVisualStyleBackColor = False
        '
        'updateprogressbar
        '
        resources.ApplyResources(Me.updateprogressbar, "updateprogressbar")
        Me.updateprogressbar.Name = "updateprogressbar"
        Me.updateprogressbar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'BottomToolStripPanel
        '
        resources.ApplyResources(Me.BottomToolStripPanel, "BottomToolStripPanel")
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'TopToolStripPanel
        '
        resources.ApplyResources(Me.TopToolStripPanel, "TopToolStripPanel")
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'RightToolStripPanel
        '
        resources.ApplyResources(Me.RightToolStripPanel, "RightToolStripPanel")
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'LeftToolStripPanel
        '
        resources.ApplyResources(Me.LeftToolStripPanel, "LeftToolStripPanel")
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'ContentPanel
        '
        resources.ApplyResources(Me.ContentPanel, "ContentPanel")
        '
        'restorepoint
        '
        Me.restorepoint.WorkerReportsProgress = True
        '
        'CLOSEBTN
        '
        resources.ApplyResources(Me.CLOSEBTN, "CLOSEBTN")
        Me.CLOSEBTN.BackColor = System.Drawing.Color.White
        Me.CLOSEBTN.Name = "CLOSEBTN"
        Me.CLOSEBTN.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 200
        Me.ToolTip.AutoPopDelay = 10000
        Me.ToolTip.InitialDelay = 200
        Me.ToolTip.ReshowDelay = 40
        '
        'Label_Uninstaller_ShowUpdates
        '
        resources.ApplyResources(Me.Label_Uninstaller_ShowUpdates, "Label_Uninstaller_ShowUpdates")
        Me.Label_Uninstaller_ShowUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Uninstaller_ShowUpdates.ForeColor = System.Drawing.Color.Black
        Me.Label_Uninstaller_ShowUpdates.Name = "Label_Uninstaller_ShowUpdates"
        Me.ToolTip.SetToolTip(Me.Label_Uninstaller_ShowUpdates, resources.GetString("Label_Uninstaller_ShowUpdates.ToolTip"))
        '
        'Label_Uninstaller_Export
        '
        resources.ApplyResources(Me.Label_Uninstaller_Export, "Label_Uninstaller_Export")
        Me.Label_Uninstaller_Export.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Uninstaller_Export.ForeColor = System.Drawing.Color.Black
        Me.Label_Uninstaller_Export.Name = "Label_Uninstaller_Export"
        Me.ToolTip.SetToolTip(Me.Label_Uninstaller_Export, resources.GetString("Label_Uninstaller_Export.ToolTip"))
        '
        'Label_Uninstaller_Delete
        '
        resources.ApplyResources(Me.Label_Uninstaller_Delete, "Label_Uninstaller_Delete")
        Me.Label_Uninstaller_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Uninstaller_Delete.ForeColor = System.Drawing.Color.Black
        Me.Label_Uninstaller_Delete.Name = "Label_Uninstaller_Delete"
        Me.ToolTip.SetToolTip(Me.Label_Uninstaller_Delete, resources.GetString("Label_Uninstaller_Delete.ToolTip"))
        '
        'LblRefresh
        '
        resources.ApplyResources(Me.LblRefresh, "LblRefresh")
        Me.LblRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblRefresh.ForeColor = System.Drawing.Color.Black
        Me.LblRefresh.Name = "LblRefresh"
        Me.ToolTip.SetToolTip(Me.LblRefresh, resources.GetString("LblRefresh.ToolTip"))
        '
        'Label_Uninstaller_Search
        '
        resources.ApplyResources(Me.Label_Uninstaller_Search, "Label_Uninstaller_Search")
        Me.Label_Uninstaller_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Uninstaller_Search.ForeColor = System.Drawing.Color.Black
        Me.Label_Uninstaller_Search.Name = "Label_Uninstaller_Search"
        Me.ToolTip.SetToolTip(Me.Label_Uninstaller_Search, resources.GetString("Label_Uninstaller_Search.ToolTip"))
        '
        'Label_Uninstaller_Uninstall
        '
        resources.ApplyResources(Me.Label_Uninstaller_Uninstall, "Label_Uninstaller_Uninstall")
        Me.Label_Uninstaller_Uninstall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Uninstaller_Uninstall.ForeColor = System.Drawing.Color.Black
        Me.Label_Uninstaller_Uninstall.Name = "Label_Uninstaller_Uninstall"
        Me.ToolTip.SetToolTip(Me.Label_Uninstaller_Uninstall, resources.GetString("Label_Uninstaller_Uninstall.ToolTip"))
        '
        'TxtBxSearchCriteria
        '
        resources.ApplyResources(Me.TxtBxSearchCriteria, "TxtBxSearchCriteria")
        Me.TxtBxSearchCriteria.Name = "TxtBxSearchCriteria"
        Me.TxtBxSearchCriteria.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TxtBxSearchCriteria, resources.GetString("TxtBxSearchCriteria.ToolTip"))
        Me.ToolTip.SetToolTip(Me.TxtBxSearchCriteria, resources.GetString("TxtBxSearchCriteria.ToolTip1"))
        '
        'Chk_Options_DisableAutoUpdatingAllApps
        '
        resources.ApplyResources(Me.Chk_Options_DisableAutoUpdatingAllApps, "Chk_Options_DisableAutoUpdatingAllApps")
        Me.Chk_Options_DisableAutoUpdatingAllApps.Name = "Chk_Options_DisableAutoUpdatingAllApps"
        Me.ToolTip.SetToolTip(Me.Chk_Options_DisableAutoUpdatingAllApps, resources.GetString("Chk_Options_DisableAutoUpdatingAllApps.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_DisableAutoUpdatingAllApps, resources.GetString("Chk_Options_DisableAutoUpdatingAllApps.ToolTip1"))
        Me.Chk_Options_DisableAutoUpdatingAllApps.UseVisualStyleBackColor = True
        '
        'Btn_Options_Export
        '
        resources.ApplyResources(Me.Btn_Options_Export, "Btn_Options_Export")
        Me.Btn_Options_Export.Name = "Btn_Options_Export"
        Me.ToolTip.SetToolTip(Me.Btn_Options_Export, resources.GetString("Btn_Options_Export.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Btn_Options_Export, resources.GetString("Btn_Options_Export.ToolTip1"))
        Me.Btn_Options_Export.UseVisualStyleBackColor = True
        '
        'Chk_Options_AutoStartUpdateOnOpen
        '
        resources.ApplyResources(Me.Chk_Options_AutoStartUpdateOnOpen, "Chk_Options_AutoStartUpdateOnOpen")
        Me.Chk_Options_AutoStartUpdateOnOpen.Name = "Chk_Options_AutoStartUpdateOnOpen"
        Me.ToolTip.SetToolTip(Me.Chk_Options_AutoStartUpdateOnOpen, resources.GetString("Chk_Options_AutoStartUpdateOnOpen.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_AutoStartUpdateOnOpen, resources.GetString("Chk_Options_AutoStartUpdateOnOpen.ToolTip1"))
        Me.Chk_Options_AutoStartUpdateOnOpen.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_LoggedIn
        '
        Me.GroupBox_Scheduler_LoggedIn.Controls.Add(Me.RB_USER)
        Me.GroupBox_Scheduler_LoggedIn.Controls.Add(Me.RB_SYSTEM)
        resources.ApplyResources(Me.GroupBox_Scheduler_LoggedIn, "GroupBox_Scheduler_LoggedIn")
        Me.GroupBox_Scheduler_LoggedIn.Name = "GroupBox_Scheduler_LoggedIn"
        Me.GroupBox_Scheduler_LoggedIn.TabStop = False
        Me.ToolTip.SetToolTip(Me.GroupBox_Scheduler_LoggedIn, resources.GetString("GroupBox_Scheduler_LoggedIn.ToolTip"))
        '
        'RB_USER
        '
        resources.ApplyResources(Me.RB_USER, "RB_USER")
        Me.RB_USER.Name = "RB_USER"
        Me.RB_USER.TabStop = True
        Me.RB_USER.Tag = "/auto"
        Me.RB_USER.UseVisualStyleBackColor = True
        '
        'RB_SYSTEM
        '
        resources.ApplyResources(Me.RB_SYSTEM, "RB_SYSTEM")
        Me.RB_SYSTEM.Name = "RB_SYSTEM"
        Me.RB_SYSTEM.TabStop = True
        Me.RB_SYSTEM.Tag = "/silent"
        Me.RB_SYSTEM.UseVisualStyleBackColor = True
        '
        'Chk_Options_UpdatedAppColor
        '
        resources.ApplyResources(Me.Chk_Options_UpdatedAppColor, "Chk_Options_UpdatedAppColor")
        Me.Chk_Options_UpdatedAppColor.ForeColor = System.Drawing.Color.Green
        Me.Chk_Options_UpdatedAppColor.Name = "Chk_Options_UpdatedAppColor"
        Me.ToolTip.SetToolTip(Me.Chk_Options_UpdatedAppColor, resources.GetString("Chk_Options_UpdatedAppColor.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_UpdatedAppColor, resources.GetString("Chk_Options_UpdatedAppColor.ToolTip1"))
        Me.Chk_Options_UpdatedAppColor.UseVisualStyleBackColor = True
        '
        'Chk_Options_OutdatedAppColor
        '
        resources.ApplyResources(Me.Chk_Options_OutdatedAppColor, "Chk_Options_OutdatedAppColor")
        Me.Chk_Options_OutdatedAppColor.ForeColor = System.Drawing.Color.Red
        Me.Chk_Options_OutdatedAppColor.Name = "Chk_Options_OutdatedAppColor"
        Me.ToolTip.SetToolTip(Me.Chk_Options_OutdatedAppColor, resources.GetString("Chk_Options_OutdatedAppColor.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_OutdatedAppColor, resources.GetString("Chk_Options_OutdatedAppColor.ToolTip1"))
        Me.Chk_Options_OutdatedAppColor.UseVisualStyleBackColor = True
        '
        'Chk_Options_AppPanelBackcolor
        '
        resources.ApplyResources(Me.Chk_Options_AppPanelBackcolor, "Chk_Options_AppPanelBackcolor")
        Me.Chk_Options_AppPanelBackcolor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Chk_Options_AppPanelBackcolor.Name = "Chk_Options_AppPanelBackcolor"
        Me.ToolTip.SetToolTip(Me.Chk_Options_AppPanelBackcolor, resources.GetString("Chk_Options_AppPanelBackcolor.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_AppPanelBackcolor, resources.GetString("Chk_Options_AppPanelBackcolor.ToolTip1"))
        Me.Chk_Options_AppPanelBackcolor.UseVisualStyleBackColor = False
        '
        'Chk_PaleMoon_ICO
        '
        Me.Chk_PaleMoon_ICO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_PaleMoon_ICO.Image = My.Resources.Resources.Pale_Moon2020
        resources.ApplyResources(Me.Chk_PaleMoon_ICO, "Chk_PaleMoon_ICO")
        Me.Chk_PaleMoon_ICO.Name = "Chk_PaleMoon_ICO"
        Me.Chk_PaleMoon_ICO.TabStop = False
        Me.ToolTip.SetToolTip(Me.Chk_PaleMoon_ICO, resources.GetString("Chk_PaleMoon_ICO.ToolTip"))
        '
        'Chk_SABnzbd_ICO
        '
        Me.Chk_SABnzbd_ICO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_SABnzbd_ICO.Image = My.Resources.Resources.SABnzbd
        resources.ApplyResources(Me.Chk_SABnzbd_ICO, "Chk_SABnzbd_ICO")
        Me.Chk_SABnzbd_ICO.Name = "Chk_SABnzbd_ICO"
        Me.Chk_SABnzbd_ICO.TabStop = False
        Me.ToolTip.SetToolTip(Me.Chk_SABnzbd_ICO, resources.GetString("Chk_SABnzbd_ICO.ToolTip"))
        '
        'Chk_Options_LogSaveFolder
        '
        resources.ApplyResources(Me.Chk_Options_LogSaveFolder, "Chk_Options_LogSaveFolder")
        Me.Chk_Options_LogSaveFolder.AutoEllipsis = True
        Me.Chk_Options_LogSaveFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Options_LogSaveFolder.FlatAppearance.BorderSize = 0
        Me.Chk_Options_LogSaveFolder.Image = My.Resources.Resources.folderdialognew_24x
        Me.Chk_Options_LogSaveFolder.Name = "Chk_Options_LogSaveFolder"
        Me.ToolTip.SetToolTip(Me.Chk_Options_LogSaveFolder, resources.GetString("Chk_Options_LogSaveFolder.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_LogSaveFolder, resources.GetString("Chk_Options_LogSaveFolder.ToolTip1"))
        Me.Chk_Options_LogSaveFolder.UseVisualStyleBackColor = True
        '
        'PictureBox_TechSupport
        '
        Me.PictureBox_TechSupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_TechSupport.Image = My.Resources.Resources.techsupport
        resources.ApplyResources(Me.PictureBox_TechSupport, "PictureBox_TechSupport")
        Me.PictureBox_TechSupport.Name = "PictureBox_TechSupport"
        Me.PictureBox_TechSupport.TabStop = False
        Me.ToolTip.SetToolTip(Me.PictureBox_TechSupport, resources.GetString("PictureBox_TechSupport.ToolTip"))
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.supportforumopen
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "Open our support forum within RallaTix Updater."
        Me.ToolTip.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        '
        'Button_Uninstaller_Uninstall
        '
        resources.ApplyResources(Me.Button_Uninstaller_Uninstall, "Button_Uninstaller_Uninstall")
        Me.Button_Uninstaller_Uninstall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_Uninstall.Image = My.Resources.Resources.uninstallapp
        Me.Button_Uninstaller_Uninstall.Name = "Button_Uninstaller_Uninstall"
        Me.Button_Uninstaller_Uninstall.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_Uninstall, resources.GetString("Button_Uninstaller_Uninstall.ToolTip"))
        '
        'Button_Uninstaller_Search
        '
        resources.ApplyResources(Me.Button_Uninstaller_Search, "Button_Uninstaller_Search")
        Me.Button_Uninstaller_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_Search.Image = My.Resources.Resources.searchapps
        Me.Button_Uninstaller_Search.Name = "Button_Uninstaller_Search"
        Me.Button_Uninstaller_Search.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_Search, resources.GetString("Button_Uninstaller_Search.ToolTip"))
        '
        'Button_Uninstaller_Refresh
        '
        resources.ApplyResources(Me.Button_Uninstaller_Refresh, "Button_Uninstaller_Refresh")
        Me.Button_Uninstaller_Refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_Refresh.Image = My.Resources.Resources.resfreshapps
        Me.Button_Uninstaller_Refresh.Name = "Button_Uninstaller_Refresh"
        Me.Button_Uninstaller_Refresh.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_Refresh, resources.GetString("Button_Uninstaller_Refresh.ToolTip"))
        '
        'Button_Uninstaller_Delete
        '
        resources.ApplyResources(Me.Button_Uninstaller_Delete, "Button_Uninstaller_Delete")
        Me.Button_Uninstaller_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_Delete.Image = My.Resources.Resources.deleteapp
        Me.Button_Uninstaller_Delete.Name = "Button_Uninstaller_Delete"
        Me.Button_Uninstaller_Delete.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_Delete, resources.GetString("Button_Uninstaller_Delete.ToolTip"))
        '
        'Button_Uninstaller_Export
        '
        resources.ApplyResources(Me.Button_Uninstaller_Export, "Button_Uninstaller_Export")
        Me.Button_Uninstaller_Export.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_Export.Image = My.Resources.Resources.exportapps
        Me.Button_Uninstaller_Export.Name = "Button_Uninstaller_Export"
        Me.Button_Uninstaller_Export.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_Export, resources.GetString("Button_Uninstaller_Export.ToolTip"))
        '
        'Button_Uninstaller_ShowUpdates
        '
        resources.ApplyResources(Me.Button_Uninstaller_ShowUpdates, "Button_Uninstaller_ShowUpdates")
        Me.Button_Uninstaller_ShowUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Uninstaller_ShowUpdates.Image = My.Resources.Resources.msftlogo
        Me.Button_Uninstaller_ShowUpdates.Name = "Button_Uninstaller_ShowUpdates"
        Me.Button_Uninstaller_ShowUpdates.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button_Uninstaller_ShowUpdates, resources.GetString("Button_Uninstaller_ShowUpdates.ToolTip"))
        '
        'PctBxSearch
        '
        Me.PctBxSearch.BackColor = System.Drawing.SystemColors.Window
        Me.PctBxSearch.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PctBxSearch, "PctBxSearch")
        Me.PctBxSearch.Name = "PctBxSearch"
        Me.PctBxSearch.TabStop = False
        Me.ToolTip.SetToolTip(Me.PctBxSearch, resources.GetString("PctBxSearch.ToolTip"))
        '
        'Chk_Options_Install32BitWhenAvailable
        '
        resources.ApplyResources(Me.Chk_Options_Install32BitWhenAvailable, "Chk_Options_Install32BitWhenAvailable")
        Me.Chk_Options_Install32BitWhenAvailable.Name = "Chk_Options_Install32BitWhenAvailable"
        Me.ToolTip.SetToolTip(Me.Chk_Options_Install32BitWhenAvailable, resources.GetString("Chk_Options_Install32BitWhenAvailable.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Chk_Options_Install32BitWhenAvailable, resources.GetString("Chk_Options_Install32BitWhenAvailable.ToolTip1"))
        '
        'CHKBTN
        '
        resources.ApplyResources(Me.CHKBTN, "CHKBTN")
        Me.CHKBTN.BackColor = System.Drawing.Color.White
        Me.CHKBTN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHKBTN.Name = "CHKBTN"
        Me.CHKBTN.TabStop = False
        Me.CHKBTN.UseVisualStyleBackColor = False
        '
        'SysTrayMenu
        '
        resources.ApplyResources(Me.SysTrayMenu, "SysTrayMenu")
        Me.SysTrayMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.SysTrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SysTrayMenuOpen, Me.ToolStripSeparator1, Me.ToolStripMenuItem4})
        Me.SysTrayMenu.Name = "ReaderRightClickMenu"
        Me.SysTrayMenu.ShowImageMargin = False
        '
        'SysTrayMenuOpen
        '
        Me.SysTrayMenuOpen.Name = "SysTrayMenuOpen"
        resources.ApplyResources(Me.SysTrayMenuOpen, "SysTrayMenuOpen")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ProgramMenuStrip
        '
        resources.ApplyResources(Me.ProgramMenuStrip, "ProgramMenuStrip")
        Me.ProgramMenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ProgramMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoUninstall, Me.ToolStripSeparator15, Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.RemoveProgramEntry, Me.ToolStripSeparator6, Me.ViewWindowsUpdatesToolStripMenuItem, Me.ToolStripSeparator8, Me.RefreshListToolStripMenuItem, Me.ToolStripSeparator22, Me.FilterByProgramNameToolStripMenuItem, Me.ToolStripSeparator38, Me.CSV_Export})
        Me.ProgramMenuStrip.Name = "ReaderRightClickMenu"
        '
        'AutoUninstall
        '
        Me.AutoUninstall.Image = My.Resources.Resources.uninstallauto
        Me.AutoUninstall.Name = "AutoUninstall"
        resources.ApplyResources(Me.AutoUninstall, "AutoUninstall")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.uninstallapp
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'RemoveProgramEntry
        '
        Me.RemoveProgramEntry.Image = My.Resources.Resources.deleteapp
        Me.RemoveProgramEntry.Name = "RemoveProgramEntry"
        resources.ApplyResources(Me.RemoveProgramEntry, "RemoveProgramEntry")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ViewWindowsUpdatesToolStripMenuItem
        '
        Me.ViewWindowsUpdatesToolStripMenuItem.Image = My.Resources.Resources.msftlogo
        Me.ViewWindowsUpdatesToolStripMenuItem.Name = "ViewWindowsUpdatesToolStripMenuItem"
        resources.ApplyResources(Me.ViewWindowsUpdatesToolStripMenuItem, "ViewWindowsUpdatesToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'RefreshListToolStripMenuItem
        '
        Me.RefreshListToolStripMenuItem.Image = My.Resources.Resources.resfreshapps
        Me.RefreshListToolStripMenuItem.Name = "RefreshListToolStripMenuItem"
        resources.ApplyResources(Me.RefreshListToolStripMenuItem, "RefreshListToolStripMenuItem")
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        'FilterByProgramNameToolStripMenuItem
        '
        Me.FilterByProgramNameToolStripMenuItem.Image = My.Resources.Resources.searchapps
        Me.FilterByProgramNameToolStripMenuItem.Name = "FilterByProgramNameToolStripMenuItem"
        resources.ApplyResources(Me.FilterByProgramNameToolStripMenuItem, "FilterByProgramNameToolStripMenuItem")
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        resources.ApplyResources(Me.ToolStripSeparator38, "ToolStripSeparator38")
        '
        'CSV_Export
        '
        Me.CSV_Export.Image = My.Resources.Resources.exportapps
        Me.CSV_Export.Name = "CSV_Export"
        resources.ApplyResources(Me.CSV_Export, "CSV_Export")
        '
        'Button_SaveSuggestedSchedule
        '
        resources.ApplyResources(Me.Button_SaveSuggestedSchedule, "Button_SaveSuggestedSchedule")
        Me.Button_SaveSuggestedSchedule.Name = "Button_SaveSuggestedSchedule"
        Me.Button_SaveSuggestedSchedule.TabStop = False
        Me.Button_SaveSuggestedSchedule.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_RunASAP
        '
        Me.GroupBox_Scheduler_RunASAP.Controls.Add(Me.RB_ASAPFALSE)
        Me.GroupBox_Scheduler_RunASAP.Controls.Add(Me.RB_ASAPTRUE)
        resources.ApplyResources(Me.GroupBox_Scheduler_RunASAP, "GroupBox_Scheduler_RunASAP")
        Me.GroupBox_Scheduler_RunASAP.Name = "GroupBox_Scheduler_RunASAP"
        Me.GroupBox_Scheduler_RunASAP.TabStop = False
        '
        'RB_ASAPFALSE
        '
        resources.ApplyResources(Me.RB_ASAPFALSE, "RB_ASAPFALSE")
        Me.RB_ASAPFALSE.Name = "RB_ASAPFALSE"
        Me.RB_ASAPFALSE.TabStop = True
        Me.RB_ASAPFALSE.Tag = "/auto"
        Me.RB_ASAPFALSE.UseVisualStyleBackColor = True
        '
        'RB_ASAPTRUE
        '
        resources.ApplyResources(Me.RB_ASAPTRUE, "RB_ASAPTRUE")
        Me.RB_ASAPTRUE.Name = "RB_ASAPTRUE"
        Me.RB_ASAPTRUE.TabStop = True
        Me.RB_ASAPTRUE.Tag = "/silent"
        Me.RB_ASAPTRUE.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_Visibility
        '
        Me.GroupBox_Scheduler_Visibility.Controls.Add(Me.RB_VisibleMode)
        Me.GroupBox_Scheduler_Visibility.Controls.Add(Me.RB_SilentMode)
        resources.ApplyResources(Me.GroupBox_Scheduler_Visibility, "GroupBox_Scheduler_Visibility")
        Me.GroupBox_Scheduler_Visibility.Name = "GroupBox_Scheduler_Visibility"
        Me.GroupBox_Scheduler_Visibility.TabStop = False
        '
        'RB_VisibleMode
        '
        resources.ApplyResources(Me.RB_VisibleMode, "RB_VisibleMode")
        Me.RB_VisibleMode.Name = "RB_VisibleMode"
        Me.RB_VisibleMode.TabStop = True
        Me.RB_VisibleMode.Tag = "/auto"
        Me.RB_VisibleMode.UseVisualStyleBackColor = True
        '
        'RB_SilentMode
        '
        resources.ApplyResources(Me.RB_SilentMode, "RB_SilentMode")
        Me.RB_SilentMode.Name = "RB_SilentMode"
        Me.RB_SilentMode.TabStop = True
        Me.RB_SilentMode.Tag = "/silent"
        Me.RB_SilentMode.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_AMPM
        '
        Me.GroupBox_Scheduler_AMPM.Controls.Add(Me.RB_AM)
        Me.GroupBox_Scheduler_AMPM.Controls.Add(Me.RB_PM)
        resources.ApplyResources(Me.GroupBox_Scheduler_AMPM, "GroupBox_Scheduler_AMPM")
        Me.GroupBox_Scheduler_AMPM.Name = "GroupBox_Scheduler_AMPM"
        Me.GroupBox_Scheduler_AMPM.TabStop = False
        '
        'RB_AM
        '
        resources.ApplyResources(Me.RB_AM, "RB_AM")
        Me.RB_AM.Name = "RB_AM"
        Me.RB_AM.TabStop = True
        Me.RB_AM.UseVisualStyleBackColor = True
        '
        'RB_PM
        '
        resources.ApplyResources(Me.RB_PM, "RB_PM")
        Me.RB_PM.Name = "RB_PM"
        Me.RB_PM.TabStop = True
        Me.RB_PM.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_Enabled
        '
        Me.GroupBox_Scheduler_Enabled.Controls.Add(Me.RB_TaskFalse)
        Me.GroupBox_Scheduler_Enabled.Controls.Add(Me.RB_TaskTrue)
        resources.ApplyResources(Me.GroupBox_Scheduler_Enabled, "GroupBox_Scheduler_Enabled")
        Me.GroupBox_Scheduler_Enabled.Name = "GroupBox_Scheduler_Enabled"
        Me.GroupBox_Scheduler_Enabled.TabStop = False
        '
        'RB_TaskFalse
        '
        resources.ApplyResources(Me.RB_TaskFalse, "RB_TaskFalse")
        Me.RB_TaskFalse.Name = "RB_TaskFalse"
        Me.RB_TaskFalse.TabStop = True
        Me.RB_TaskFalse.Tag = "/auto"
        Me.RB_TaskFalse.UseVisualStyleBackColor = True
        '
        'RB_TaskTrue
        '
        resources.ApplyResources(Me.RB_TaskTrue, "RB_TaskTrue")
        Me.RB_TaskTrue.Name = "RB_TaskTrue"
        Me.RB_TaskTrue.TabStop = True
        Me.RB_TaskTrue.Tag = "/silent"
        Me.RB_TaskTrue.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_HourToRun
        '
        Me.GroupBox_Scheduler_HourToRun.Controls.Add(Me.LblScheduleHour)
        Me.GroupBox_Scheduler_HourToRun.Controls.Add(Me.ComboBox1)
        resources.ApplyResources(Me.GroupBox_Scheduler_HourToRun, "GroupBox_Scheduler_HourToRun")
        Me.GroupBox_Scheduler_HourToRun.Name = "GroupBox_Scheduler_HourToRun"
        Me.GroupBox_Scheduler_HourToRun.TabStop = False
        '
        'LblScheduleHour
        '
        resources.ApplyResources(Me.LblScheduleHour, "LblScheduleHour")
        Me.LblScheduleHour.Name = "LblScheduleHour"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Button_Scheduler_Delete
        '
        resources.ApplyResources(Me.Button_Scheduler_Delete, "Button_Scheduler_Delete")
        Me.Button_Scheduler_Delete.Name = "Button_Scheduler_Delete"
        Me.Button_Scheduler_Delete.TabStop = False
        Me.Button_Scheduler_Delete.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_Summary
        '
        Me.GroupBox_Scheduler_Summary.Controls.Add(Me.LblMissedRuns)
        Me.GroupBox_Scheduler_Summary.Controls.Add(Me.LblEnabled)
        Me.GroupBox_Scheduler_Summary.Controls.Add(Me.LblLastRun)
        Me.GroupBox_Scheduler_Summary.Controls.Add(Me.LblNextRun)
        resources.ApplyResources(Me.GroupBox_Scheduler_Summary, "GroupBox_Scheduler_Summary")
        Me.GroupBox_Scheduler_Summary.Name = "GroupBox_Scheduler_Summary"
        Me.GroupBox_Scheduler_Summary.TabStop = False
        '
        'LblMissedRuns
        '
        resources.ApplyResources(Me.LblMissedRuns, "LblMissedRuns")
        Me.LblMissedRuns.Name = "LblMissedRuns"
        '
        'LblEnabled
        '
        Me.LblEnabled.AutoEllipsis = True
        resources.ApplyResources(Me.LblEnabled, "LblEnabled")
        Me.LblEnabled.Name = "LblEnabled"
        '
        'LblLastRun
        '
        resources.ApplyResources(Me.LblLastRun, "LblLastRun")
        Me.LblLastRun.Name = "LblLastRun"
        '
        'LblNextRun
        '
        resources.ApplyResources(Me.LblNextRun, "LblNextRun")
        Me.LblNextRun.Name = "LblNextRun"
        '
        'Button_Scheduler_Clear
        '
        resources.ApplyResources(Me.Button_Scheduler_Clear, "Button_Scheduler_Clear")
        Me.Button_Scheduler_Clear.Name = "Button_Scheduler_Clear"
        Me.Button_Scheduler_Clear.TabStop = False
        Me.Button_Scheduler_Clear.UseVisualStyleBackColor = True
        '
        'GroupBox_Scheduler_Frequency
        '
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_1Month)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_20Day)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_2Week)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_2Day)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_3Day)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_5Day)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_1Week)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_10Day)
        Me.GroupBox_Scheduler_Frequency.Controls.Add(Me.RB_1Day)
        resources.ApplyResources(Me.GroupBox_Scheduler_Frequency, "GroupBox_Scheduler_Frequency")
        Me.GroupBox_Scheduler_Frequency.Name = "GroupBox_Scheduler_Frequency"
        Me.GroupBox_Scheduler_Frequency.TabStop = False
        '
        'RB_1Month
        '
        resources.ApplyResources(Me.RB_1Month, "RB_1Month")
        Me.RB_1Month.Name = "RB_1Month"
        Me.RB_1Month.TabStop = True
        Me.RB_1Month.Tag = "30"
        Me.RB_1Month.UseVisualStyleBackColor = True
        '
        'RB_20Day
        '
        resources.ApplyResources(Me.RB_20Day, "RB_20Day")
        Me.RB_20Day.Name = "RB_20Day"
        Me.RB_20Day.TabStop = True
        Me.RB_20Day.Tag = "20"
        Me.RB_20Day.UseVisualStyleBackColor = True
        '
        'RB_2Week
        '
        resources.ApplyResources(Me.RB_2Week, "RB_2Week")
        Me.RB_2Week.Name = "RB_2Week"
        Me.RB_2Week.TabStop = True
        Me.RB_2Week.Tag = "14"
        Me.RB_2Week.UseVisualStyleBackColor = True
        '
        'RB_2Day
        '
        resources.ApplyResources(Me.RB_2Day, "RB_2Day")
        Me.RB_2Day.Name = "RB_2Day"
        Me.RB_2Day.TabStop = True
        Me.RB_2Day.Tag = "2"
        Me.RB_2Day.UseVisualStyleBackColor = True
        '
        'RB_3Day
        '
        resources.ApplyResources(Me.RB_3Day, "RB_3Day")
        Me.RB_3Day.Name = "RB_3Day"
        Me.RB_3Day.TabStop = True
        Me.RB_3Day.Tag = "3"
        Me.RB_3Day.UseVisualStyleBackColor = True
        '
        'RB_5Day
        '
        resources.ApplyResources(Me.RB_5Day, "RB_5Day")
        Me.RB_5Day.Name = "RB_5Day"
        Me.RB_5Day.TabStop = True
        Me.RB_5Day.Tag = "5"
        Me.RB_5Day.UseVisualStyleBackColor = True
        '
        'RB_1Week
        '
        resources.ApplyResources(Me.RB_1Week, "RB_1Week")
        Me.RB_1Week.Name = "RB_1Week"
        Me.RB_1Week.TabStop = True
        Me.RB_1Week.Tag = "7"
        Me.RB_1Week.UseVisualStyleBackColor = True
        '
        'RB_10Day
        '
        resources.ApplyResources(Me.RB_10Day, "RB_10Day")
        Me.RB_10Day.Name = "RB_10Day"
        Me.RB_10Day.TabStop = True
        Me.RB_10Day.Tag = "10"
        Me.RB_10Day.UseVisualStyleBackColor = True
        '
        'RB_1Day
        '
        resources.ApplyResources(Me.RB_1Day, "RB_1Day")
        Me.RB_1Day.Name = "RB_1Day"
        Me.RB_1Day.TabStop = True
        Me.RB_1Day.Tag = "1"
        Me.RB_1Day.UseVisualStyleBackColor = True
        '
        'Button_Scheduler_SaveCustom
        '
        resources.ApplyResources(Me.Button_Scheduler_SaveCustom, "Button_Scheduler_SaveCustom")
        Me.Button_Scheduler_SaveCustom.Name = "Button_Scheduler_SaveCustom"
        Me.Button_Scheduler_SaveCustom.TabStop = False
        Me.Button_Scheduler_SaveCustom.UseVisualStyleBackColor = True
        '
        'RTBRightClick
        '
        resources.ApplyResources(Me.RTBRightClick, "RTBRightClick")
        Me.RTBRightClick.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.RTBRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TstToolStripMenuItem, Me.ToolStripSeparator5, Me.CopySelectedTextToolStripMenuItem})
        Me.RTBRightClick.Name = "RTBRightClick"
        '
        'TstToolStripMenuItem
        '
        resources.ApplyResources(Me.TstToolStripMenuItem, "TstToolStripMenuItem")
        Me.TstToolStripMenuItem.Name = "TstToolStripMenuItem"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'CopySelectedTextToolStripMenuItem
        '
        Me.CopySelectedTextToolStripMenuItem.Name = "CopySelectedTextToolStripMenuItem"
        resources.ApplyResources(Me.CopySelectedTextToolStripMenuItem, "CopySelectedTextToolStripMenuItem")
        '
        'Chk_Blender
        '
        resources.ApplyResources(Me.Chk_Blender, "Chk_Blender")
        Me.Chk_Blender.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Blender.FlatAppearance.BorderSize = 0
        Me.Chk_Blender.ForeColor = System.Drawing.Color.Black
        Me.Chk_Blender.Name = "Chk_Blender"
        Me.Chk_Blender.Tag = "Developer"
        Me.Chk_Blender.UseVisualStyleBackColor = True
        '
        'AppMenuStip
        '
        Me.AppMenuStip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.AppMenuStip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_DisableScanningPerApp, Me.ToolStripSeparator_UnderDisableScan, Me.ToolStrip_DisableSilentInstallPerApp, Me.ToolStripSeparator__UnderDisableSilentInstall, Me.ToolStrip_DisableAutoUpdatePerApp, Me.ToolStripSeparator__UnderDisableAutoUpdatePerApp, Me.ToolStrip_UninstallApp, Me.ToolStripSeparator__UnderUninstallApp, Me.ToolStrip_PortableAppReset, Me.ToolStripSeparator__UnderResetPortablApp, Me.ToolStripmenu_AddToAutoCheckBase, Me.ToolStripSeparator__UnderAddToINI, Me.ToolStrip_OpenAppWebsite})
        Me.AppMenuStip.Name = "AppMenuStip"
        resources.ApplyResources(Me.AppMenuStip, "AppMenuStip")
        '
        'ToolStrip_DisableScanningPerApp
        '
        resources.ApplyResources(Me.ToolStrip_DisableScanningPerApp, "ToolStrip_DisableScanningPerApp")
        Me.ToolStrip_DisableScanningPerApp.Image = My.Resources.Resources.disableappicon
        Me.ToolStrip_DisableScanningPerApp.Name = "ToolStrip_DisableScanningPerApp"
        '
        'ToolStripSeparator_UnderDisableScan
        '
        Me.ToolStripSeparator_UnderDisableScan.Name = "ToolStripSeparator_UnderDisableScan"
        resources.ApplyResources(Me.ToolStripSeparator_UnderDisableScan, "ToolStripSeparator_UnderDisableScan")
        '
        'ToolStrip_DisableSilentInstallPerApp
        '
        resources.ApplyResources(Me.ToolStrip_DisableSilentInstallPerApp, "ToolStrip_DisableSilentInstallPerApp")
        Me.ToolStrip_DisableSilentInstallPerApp.Image = My.Resources.Resources.SilientInstall_Disable
        Me.ToolStrip_DisableSilentInstallPerApp.Name = "ToolStrip_DisableSilentInstallPerApp"
        '
        'ToolStripSeparator__UnderDisableSilentInstall
        '
        Me.ToolStripSeparator__UnderDisableSilentInstall.Name = "ToolStripSeparator__UnderDisableSilentInstall"
        resources.ApplyResources(Me.ToolStripSeparator__UnderDisableSilentInstall, "ToolStripSeparator__UnderDisableSilentInstall")
        '
        'ToolStrip_DisableAutoUpdatePerApp
        '
        resources.ApplyResources(Me.ToolStrip_DisableAutoUpdatePerApp, "ToolStrip_DisableAutoUpdatePerApp")
        Me.ToolStrip_DisableAutoUpdatePerApp.Image = My.Resources.Resources.disableappicon
    End Sub

End Class
