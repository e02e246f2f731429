Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    ' The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.Panel_MainApps.Controls.Add(Me.Chk_SumatraPDF)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LMMS_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DriverBooster_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Imgburn)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFSamBasic_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Imgburn_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SMPlayer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FreeStudio_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WPSOffice_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HandBrake)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DiskCheckup)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FreeStudio)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Calibre_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HandBrake_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WPSOffice)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FreemakeVideoConverter_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ShareX)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FreemakeVideoConverter)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFedit)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DiskCheckup_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Calibre)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Winrar)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFedit_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HWiNFO32_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenOffice)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Zotero)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenOffice_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HWiNFO32)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Evernote_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Waterfox)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Evernote)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CrystalDiskMark)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LibreOffice)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinaeroTweaker_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LibreOffice_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HWiNFO64_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FoxitReader_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedUninstallerPRO_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FoxitReader)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HWiNFO64)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinaeroTweaker)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CrystalDiskMark_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SABnzbd_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CPUIDHWMonitor_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Unlocker_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CPUIDHWMonitor)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PeaZip_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CrystalDiskInfo)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Unlocker)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CrystalDiskInfo_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MSIAfterburner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SABnzbd)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MSIAfterburner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CPUZ)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WhoCrashed_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CPUZ_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SMPlayer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WhoCrashed)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PeaZip)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WindowsRepair_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedUninstallerPRO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WindowsRepair)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Brave_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinMerge_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PicPick_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinMerge)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Bandizip_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinUAE_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Bandizip)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinUAE)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PicPick)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseCare365_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Everything_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseCare365)
        Me.Panel_MainApps.Controls.Add(Me.Chk_7Zip)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BleachBit_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseRegistryCleaner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PrivacyEraser_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseDiskCleaner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_StereoscopicPlayer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseFolderHider_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AuslogicsDiskDefrag_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseFolderHider)
        Me.Panel_MainApps.Controls.Add(Me.Chk_7Zip_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseProgramUninstall_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PrivacyEraser)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseProgramUninstall)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Everything)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseDiskCleaner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AIMP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WiseRegistryCleaner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PrivaZer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SFXMaker_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SFXMaker)
        Me.Panel_MainApps.Controls.Add(Me.Chk_StereoscopicPlayer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SimpleSystemTweaker_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BleachBit)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SimpleSystemTweaker)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PrivaZer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SoftOrganizer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Waterfox_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SoftOrganizer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VLCPlayer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SubtitleEdit_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProcessHacker_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SubtitleEdit)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AuslogicsDiskDefrag)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SyncBackFree_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AIMP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SyncBackFree)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProcessHacker)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeraCopy_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AmazonMusic_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeraCopy)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VLCPlayer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TreeSizeFree_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleChrome_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TreeSizeFree)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinAMP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_UltraDefrag_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProcessLasso_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_UltraDefrag)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Vivaldi)
        Me.Panel_MainApps.Controls.Add(Me.Chk_UltraSearch_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AmazonMusic)
        Me.Panel_MainApps.Controls.Add(Me.Chk_UltraSearch)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProcessLasso)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Unchecky_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Brave)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Unchecky)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinAMP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProtonVPN_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Vivaldi_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PotPlayer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Maxthon_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ProtonVPN)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Eraser_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Audacity_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PaleMoon)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PureSync_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PotPlayer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleChrome)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PureSync)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Audacity)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RegOrganizer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Eraser)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RegOrganizer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MozillaFirefox_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RegistryLife_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MusicBee)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RegistryLife)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PaleMoon_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Revo_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Foobar2000_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Revo)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Maxthon)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MusicBee_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MozillaFirefox)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Foobar2000)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Fiddler_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdobeAir)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MP3Tag)
        Me.Panel_MainApps.Controls.Add(Me.Chk_8GadgetPack_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Opera)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GOMPlayer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Fiddler)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdobeAir_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MP3Tag_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Opera_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GOMPlayer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Java8x64_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MediaInfo)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MozillaFirefoxESR_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GlaryUtilities_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_iTunes_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Java8x64)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SmartDefrag_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SmartDefrag)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GlaryUtilities)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IObitUninstaller_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MediaInfo_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IObitUninstaller)
        Me.Panel_MainApps.Controls.Add(Me.Chk_8GadgetPack)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SUMo_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Greenshot_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SUMo)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MozillaFirefoxESR)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LogitechSetPoint_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_iTunes)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LogitechSetPoint)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedIPScanner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MultiCommander_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Java8x86_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MultiCommander)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Greenshot)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NVDAScreenReader_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_jetAudioBasic_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NVDAScreenReader)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Java8x86)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenVPN_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DoNotSpy10)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenVPN)
        Me.Panel_MainApps.Controls.Add(Me.Chk_jetAudioBasic)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MediaMonkey_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HashTab_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MPC)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MediaMonkey)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedIPScanner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Klite_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Klite)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HashTab)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MPC_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CCleaner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DoNotSpy10_ICO)
        Me.Panel_MainApps.Controls.Add(Me.CHk_CCleaner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenShell_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HostsMan_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CamStudio)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenShell)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedSystemCare_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CamStudio_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CopyHandler_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HostsMan)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BOINC)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CopyHandler)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HotspotShield_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BOINC_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdvancedSystemCare)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AutoRunOrganizer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AutoRunOrganizer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_HotspotShield)
        Me.Panel_MainApps.Controls.Add(Me.Chk_autohotkey)
        Me.Panel_MainApps.Controls.Add(Me.Chk_autohotkey_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AngryIPScanner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AngryIPScanner_ICO)
        Me.Panel_MainApps.Name = "Panel_MainApps"
        '
        'Chk_GOGGalaxy_ICO
        '
        Me.Chk_GOGGalaxy_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GOGGalaxy_ICO.Image = Global.RallaTix.My.Resources.Resources.GOG2022
        resources.ApplyResources(Me.Chk_GOGGalaxy_ICO, "Chk_GOGGalaxy_ICO")
        Me.Chk_GOGGalaxy_ICO.Name = "Chk_GOGGalaxy_ICO"
        Me.Chk_GOGGalaxy_ICO.TabStop = False
        '
        'Chk_NvidiaPhysX_ICO
        '
        Me.Chk_NvidiaPhysX_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_NvidiaPhysX_ICO.Image = Global.RallaTix.My.Resources.Resources.NvidiaPhysx
        resources.ApplyResources(Me.Chk_NvidiaPhysX_ICO, "Chk_NvidiaPhysX_ICO")
        Me.Chk_NvidiaPhysX_ICO.Name = "Chk_NvidiaPhysX_ICO"
        Me.Chk_NvidiaPhysX_ICO.TabStop = False
        '
        'Chk_GoogleEarth_ICO
        '
        Me.Chk_GoogleEarth_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GoogleEarth_ICO.Image = Global.RallaTix.My.Resources.Resources.googleearth
        resources.ApplyResources(Me.Chk_GoogleEarth_ICO, "Chk_GoogleEarth_ICO")
        Me.Chk_GoogleEarth_ICO.Name = "Chk_GoogleEarth_ICO"
        Me.Chk_GoogleEarth_ICO.TabStop = False
        '
        'Chk_Uplay_ICO
        '
        Me.Chk_Uplay_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Uplay_ICO.Image = Global.RallaTix.My.Resources.Resources.UC2022
        resources.ApplyResources(Me.Chk_Uplay_ICO, "Chk_Uplay_ICO")
        Me.Chk_Uplay_ICO.Name = "Chk_Uplay_ICO"
        Me.Chk_Uplay_ICO.TabStop = False
        '
        'Chk_EAApp_ICO
        '
        Me.Chk_EAApp_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_EAApp_ICO.Image = Global.RallaTix.My.Resources.Resources.EA2022
        resources.ApplyResources(Me.Chk_EAApp_ICO, "Chk_EAApp_ICO")
        Me.Chk_EAApp_ICO.Name = "Chk_EAApp_ICO"
        Me.Chk_EAApp_ICO.TabStop = False
        '
        'Chk_BitdefenderAR_ICO
        '
        Me.Chk_BitdefenderAR_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_BitdefenderAR_ICO.Image = Global.RallaTix.My.Resources.Resources.BitdefenderAR
        resources.ApplyResources(Me.Chk_BitdefenderAR_ICO, "Chk_BitdefenderAR_ICO")
        Me.Chk_BitdefenderAR_ICO.Name = "Chk_BitdefenderAR_ICO"
        Me.Chk_BitdefenderAR_ICO.TabStop = False
        '
        'Chk_ImageGlass_ICO
        '
        Me.Chk_ImageGlass_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ImageGlass_ICO.Image = Global.RallaTix.My.Resources.Resources.ImageGlass
        resources.ApplyResources(Me.Chk_ImageGlass_ICO, "Chk_ImageGlass_ICO")
        Me.Chk_ImageGlass_ICO.Name = "Chk_ImageGlass_ICO"
        Me.Chk_ImageGlass_ICO.TabStop = False
        '
        'Chk_MyPhoneExplorer_ICO
        '
        Me.Chk_MyPhoneExplorer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MyPhoneExplorer_ICO.Image = Global.RallaTix.My.Resources.Resources.myphonexplorer
        resources.ApplyResources(Me.Chk_MyPhoneExplorer_ICO, "Chk_MyPhoneExplorer_ICO")
        Me.Chk_MyPhoneExplorer_ICO.Name = "Chk_MyPhoneExplorer_ICO"
        Me.Chk_MyPhoneExplorer_ICO.TabStop = False
        '
        'Chk_Steam_ICO
        '
        Me.Chk_Steam_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Steam_ICO.Image = Global.RallaTix.My.Resources.Resources.Steam
        resources.ApplyResources(Me.Chk_Steam_ICO, "Chk_Steam_ICO")
        Me.Chk_Steam_ICO.Name = "Chk_Steam_ICO"
        Me.Chk_Steam_ICO.TabStop = False
        '
        'Chk_BitdefenderAR
        '
        resources.ApplyResources(Me.Chk_BitdefenderAR, "Chk_BitdefenderAR")
        Me.Chk_BitdefenderAR.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_BitdefenderAR.FlatAppearance.BorderSize = 0
        Me.Chk_BitdefenderAR.ForeColor = System.Drawing.Color.Black
        Me.Chk_BitdefenderAR.Name = "Chk_BitdefenderAR"
        Me.Chk_BitdefenderAR.Tag = "Security"
        Me.Chk_BitdefenderAR.UseVisualStyleBackColor = True
        '
        'Chk_Windscribe
        '
        resources.ApplyResources(Me.Chk_Windscribe, "Chk_Windscribe")
        Me.Chk_Windscribe.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Windscribe.FlatAppearance.BorderSize = 0
        Me.Chk_Windscribe.ForeColor = System.Drawing.Color.Black
        Me.Chk_Windscribe.Name = "Chk_Windscribe"
        Me.Chk_Windscribe.Tag = "Sharing"
        Me.Chk_Windscribe.UseVisualStyleBackColor = True
        '
        'Chk_360TotalSecurity_ICO
        '
        Me.Chk_360TotalSecurity_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_360TotalSecurity_ICO.Image = Global.RallaTix.My.Resources.Resources.TotalSecurity360
        resources.ApplyResources(Me.Chk_360TotalSecurity_ICO, "Chk_360TotalSecurity_ICO")
        Me.Chk_360TotalSecurity_ICO.Name = "Chk_360TotalSecurity_ICO"
        Me.Chk_360TotalSecurity_ICO.TabStop = False
        '
        'Chk_SonyPC_ICO
        '
        Me.Chk_SonyPC_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SonyPC_ICO.Image = Global.RallaTix.My.Resources.Resources.xperiacompanion
        resources.ApplyResources(Me.Chk_SonyPC_ICO, "Chk_SonyPC_ICO")
        Me.Chk_SonyPC_ICO.Name = "Chk_SonyPC_ICO"
        Me.Chk_SonyPC_ICO.TabStop = False
        '
        'Chk_AvastAntivirus_ICO
        '
        Me.Chk_AvastAntivirus_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AvastAntivirus_ICO.Image = Global.RallaTix.My.Resources.Resources.AvastFree
        resources.ApplyResources(Me.Chk_AvastAntivirus_ICO, "Chk_AvastAntivirus_ICO")
        Me.Chk_AvastAntivirus_ICO.Name = "Chk_AvastAntivirus_ICO"
        Me.Chk_AvastAntivirus_ICO.TabStop = False
        '
        'Chk_SamsungKies_ICO
        '
        Me.Chk_SamsungKies_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SamsungKies_ICO.Image = Global.RallaTix.My.Resources.Resources.samsungkies
        resources.ApplyResources(Me.Chk_SamsungKies_ICO, "Chk_SamsungKies_ICO")
        Me.Chk_SamsungKies_ICO.Name = "Chk_SamsungKies_ICO"
        Me.Chk_SamsungKies_ICO.TabStop = False
        '
        'Chk_WorldWideTelescope_ICO
        '
        Me.Chk_WorldWideTelescope_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WorldWideTelescope_ICO.Image = Global.RallaTix.My.Resources.Resources.worldwidetelescope
        resources.ApplyResources(Me.Chk_WorldWideTelescope_ICO, "Chk_WorldWideTelescope_ICO")
        Me.Chk_WorldWideTelescope_ICO.Name = "Chk_WorldWideTelescope_ICO"
        Me.Chk_WorldWideTelescope_ICO.TabStop = False
        '
        'Chk_ImageGlass
        '
        resources.ApplyResources(Me.Chk_ImageGlass, "Chk_ImageGlass")
        Me.Chk_ImageGlass.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ImageGlass.FlatAppearance.BorderSize = 0
        Me.Chk_ImageGlass.ForeColor = System.Drawing.Color.Black
        Me.Chk_ImageGlass.Name = "Chk_ImageGlass"
        Me.Chk_ImageGlass.Tag = "Graphics"
        Me.Chk_ImageGlass.UseVisualStyleBackColor = True
        '
        'Chk_SUPERAntiSpyware_ICO
        '
        Me.Chk_SUPERAntiSpyware_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SUPERAntiSpyware_ICO.Image = Global.RallaTix.My.Resources.Resources.SUPERAntiSpyware
        resources.ApplyResources(Me.Chk_SUPERAntiSpyware_ICO, "Chk_SUPERAntiSpyware_ICO")
        Me.Chk_SUPERAntiSpyware_ICO.Name = "Chk_SUPERAntiSpyware_ICO"
        Me.Chk_SUPERAntiSpyware_ICO.TabStop = False
        '
        'Chk_Redist2022x86
        '
        Me.Chk_Redist2022x86.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Redist2022x86.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_Redist2022x86, "Chk_Redist2022x86")
        Me.Chk_Redist2022x86.ForeColor = System.Drawing.Color.Black
        Me.Chk_Redist2022x86.Name = "Chk_Redist2022x86"
        Me.Chk_Redist2022x86.Tag = "MediaTools"
        Me.Chk_Redist2022x86.UseVisualStyleBackColor = True
        '
        'Chk_AVG_ICO
        '
        Me.Chk_AVG_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AVG_ICO.Image = Global.RallaTix.My.Resources.Resources.AVG_Free
        resources.ApplyResources(Me.Chk_AVG_ICO, "Chk_AVG_ICO")
        Me.Chk_AVG_ICO.Name = "Chk_AVG_ICO"
        Me.Chk_AVG_ICO.TabStop = False
        '
        'Chk_Blender_ICO
        '
        Me.Chk_Blender_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Blender_ICO.Image = Global.RallaTix.My.Resources.Resources.blender
        resources.ApplyResources(Me.Chk_Blender_ICO, "Chk_Blender_ICO")
        Me.Chk_Blender_ICO.Name = "Chk_Blender_ICO"
        Me.Chk_Blender_ICO.TabStop = False
        '
        'Chk_FastStoneImageViewer_ICO
        '
        Me.Chk_FastStoneImageViewer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_FastStoneImageViewer_ICO.Image = Global.RallaTix.My.Resources.Resources.faststone
        resources.ApplyResources(Me.Chk_FastStoneImageViewer_ICO, "Chk_FastStoneImageViewer_ICO")
        Me.Chk_FastStoneImageViewer_ICO.Name = "Chk_FastStoneImageViewer_ICO"
        Me.Chk_FastStoneImageViewer_ICO.TabStop = False
        '
        'Chk_Spybot_ICO
        '
        Me.Chk_Spybot_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Spybot_ICO.Image = Global.RallaTix.My.Resources.Resources.SpybotSearchDestroy
        resources.ApplyResources(Me.Chk_Spybot_ICO, "Chk_Spybot_ICO")
        Me.Chk_Spybot_ICO.Name = "Chk_Spybot_ICO"
        Me.Chk_Spybot_ICO.TabStop = False
        '
        'Chk_RogueKiller_ICO
        '
        Me.Chk_RogueKiller_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_RogueKiller_ICO.Image = Global.RallaTix.My.Resources.Resources.RogueKiller
        resources.ApplyResources(Me.Chk_RogueKiller_ICO, "Chk_RogueKiller_ICO")
        Me.Chk_RogueKiller_ICO.Name = "Chk_RogueKiller_ICO"
        Me.Chk_RogueKiller_ICO.TabStop = False
        '
        'Chk_Windscribe_ICO
        '
        Me.Chk_Windscribe_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Windscribe_ICO.Image = Global.RallaTix.My.Resources.Resources.Windscribe
        resources.ApplyResources(Me.Chk_Windscribe_ICO, "Chk_Windscribe_ICO")
        Me.Chk_Windscribe_ICO.Name = "Chk_Windscribe_ICO"
        Me.Chk_Windscribe_ICO.TabStop = False
        '
        'Chk_GlassWire_ICO
        '
        Me.Chk_GlassWire_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GlassWire_ICO.Image = Global.RallaTix.My.Resources.Resources.Glasswire
        resources.ApplyResources(Me.Chk_GlassWire_ICO, "Chk_GlassWire_ICO")
        Me.Chk_GlassWire_ICO.Name = "Chk_GlassWire_ICO"
        Me.Chk_GlassWire_ICO.TabStop = False
        '
        'Chk_Zoner_ICO
        '
        Me.Chk_Zoner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Zoner_ICO.Image = Global.RallaTix.My.Resources.Resources.zoner
        resources.ApplyResources(Me.Chk_Zoner_ICO, "Chk_Zoner_ICO")
        Me.Chk_Zoner_ICO.Name = "Chk_Zoner_ICO"
        Me.Chk_Zoner_ICO.TabStop = False
        '
        'Chk_VisualStudioCode
        '
        resources.ApplyResources(Me.Chk_VisualStudioCode, "Chk_VisualStudioCode")
        Me.Chk_VisualStudioCode.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VisualStudioCode.FlatAppearance.BorderSize = 0
        Me.Chk_VisualStudioCode.ForeColor = System.Drawing.Color.Black
        Me.Chk_VisualStudioCode.Name = "Chk_VisualStudioCode"
        Me.Chk_VisualStudioCode.Tag = "Developer"
        Me.Chk_VisualStudioCode.UseVisualStyleBackColor = True
        '
        'Chk_IObitMalwareFighter_ICO
        '
        Me.Chk_IObitMalwareFighter_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_IObitMalwareFighter_ICO.Image = Global.RallaTix.My.Resources.Resources.IObitMalwareFighter
        resources.ApplyResources(Me.Chk_IObitMalwareFighter_ICO, "Chk_IObitMalwareFighter_ICO")
        Me.Chk_IObitMalwareFighter_ICO.Name = "Chk_IObitMalwareFighter_ICO"
        Me.Chk_IObitMalwareFighter_ICO.TabStop = False
        '
        'Chk_Gimp_ICO
        '
        Me.Chk_Gimp_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Gimp_ICO.Image = Global.RallaTix.My.Resources.Resources.gimp
        resources.ApplyResources(Me.Chk_Gimp_ICO, "Chk_Gimp_ICO")
        Me.Chk_Gimp_ICO.Name = "Chk_Gimp_ICO"
        Me.Chk_Gimp_ICO.TabStop = False
        '
        'Chk_VNCViewer
        '
        resources.ApplyResources(Me.Chk_VNCViewer, "Chk_VNCViewer")
        Me.Chk_VNCViewer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VNCViewer.FlatAppearance.BorderSize = 0
        Me.Chk_VNCViewer.ForeColor = System.Drawing.Color.Black
        Me.Chk_VNCViewer.Name = "Chk_VNCViewer"
        Me.Chk_VNCViewer.Tag = "Sharing"
        Me.Chk_VNCViewer.UseVisualStyleBackColor = True
        '
        'Chk_Malwarebytes_ICO
        '
        Me.Chk_Malwarebytes_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Malwarebytes_ICO.Image = Global.RallaTix.My.Resources.Resources.Malwarebytes
        resources.ApplyResources(Me.Chk_Malwarebytes_ICO, "Chk_Malwarebytes_ICO")
        Me.Chk_Malwarebytes_ICO.Name = "Chk_Malwarebytes_ICO"
        Me.Chk_Malwarebytes_ICO.TabStop = False
        '
        'Chk_Redist2022x86_ICO
        '
        Me.Chk_Redist2022x86_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Redist2022x86_ICO.Image = Global.RallaTix.My.Resources.Resources.VCRuntimeIconApp
        resources.ApplyResources(Me.Chk_Redist2022x86_ICO, "Chk_Redist2022x86_ICO")
        Me.Chk_Redist2022x86_ICO.Name = "Chk_Redist2022x86_ICO"
        Me.Chk_Redist2022x86_ICO.TabStop = False
        '
        'Chk_KeePass_ICO
        '
        Me.Chk_KeePass_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_KeePass_ICO.Image = Global.RallaTix.My.Resources.Resources.KeePass
        resources.ApplyResources(Me.Chk_KeePass_ICO, "Chk_KeePass_ICO")
        Me.Chk_KeePass_ICO.Name = "Chk_KeePass_ICO"
        Me.Chk_KeePass_ICO.TabStop = False
        '
        'Chk_VNCViewer_ICO
        '
        Me.Chk_VNCViewer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VNCViewer_ICO.Image = Global.RallaTix.My.Resources.Resources.VNCServer
        resources.ApplyResources(Me.Chk_VNCViewer_ICO, "Chk_VNCViewer_ICO")
        Me.Chk_VNCViewer_ICO.Name = "Chk_VNCViewer_ICO"
        Me.Chk_VNCViewer_ICO.TabStop = False
        '
        'Chk_Paint_ICO
        '
        Me.Chk_Paint_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Paint_ICO.Image = Global.RallaTix.My.Resources.Resources.paint
        resources.ApplyResources(Me.Chk_Paint_ICO, "Chk_Paint_ICO")
        Me.Chk_Paint_ICO.Name = "Chk_Paint_ICO"
        Me.Chk_Paint_ICO.TabStop = False
        '
        'Chk_Atom_ICO
        '
        Me.Chk_Atom_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Atom_ICO.Image = Global.RallaTix.My.Resources.Resources.Atom2020
        resources.ApplyResources(Me.Chk_Atom_ICO, "Chk_Atom_ICO")
        Me.Chk_Atom_ICO.Name = "Chk_Atom_ICO"
        Me.Chk_Atom_ICO.TabStop = False
        '
        'Chk_Inkscape_ICO
        '
        Me.Chk_Inkscape_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Inkscape_ICO.Image = Global.RallaTix.My.Resources.Resources.inkscape
        resources.ApplyResources(Me.Chk_Inkscape_ICO, "Chk_Inkscape_ICO")
        Me.Chk_Inkscape_ICO.Name = "Chk_Inkscape_ICO"
        Me.Chk_Inkscape_ICO.TabStop = False
        '
        'Chk_VNCServer
        '
        resources.ApplyResources(Me.Chk_VNCServer, "Chk_VNCServer")
        Me.Chk_VNCServer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VNCServer.FlatAppearance.BorderSize = 0
        Me.Chk_VNCServer.ForeColor = System.Drawing.Color.Black
        Me.Chk_VNCServer.Name = "Chk_VNCServer"
        Me.Chk_VNCServer.Tag = "Sharing"
        Me.Chk_VNCServer.UseVisualStyleBackColor = True
        '
        'Chk_Redist2022x64
        '
        Me.Chk_Redist2022x64.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Redist2022x64.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_Redist2022x64, "Chk_Redist2022x64")
        Me.Chk_Redist2022x64.ForeColor = System.Drawing.Color.Black
        Me.Chk_Redist2022x64.Name = "Chk_Redist2022x64"
        Me.Chk_Redist2022x64.Tag = "MediaTools"
        Me.Chk_Redist2022x64.UseVisualStyleBackColor = True
        '
        'Chk_VNCServer_ICO
        '
        Me.Chk_VNCServer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VNCServer_ICO.Image = Global.RallaTix.My.Resources.Resources.VNCServer
        resources.ApplyResources(Me.Chk_VNCServer_ICO, "Chk_VNCServer_ICO")
        Me.Chk_VNCServer_ICO.Name = "Chk_VNCServer_ICO"
        Me.Chk_VNCServer_ICO.TabStop = False
        '
        'Chk_LibreCAD_ICO
        '
        Me.Chk_LibreCAD_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_LibreCAD_ICO.Image = Global.RallaTix.My.Resources.Resources.librecad
        resources.ApplyResources(Me.Chk_LibreCAD_ICO, "Chk_LibreCAD_ICO")
        Me.Chk_LibreCAD_ICO.Name = "Chk_LibreCAD_ICO"
        Me.Chk_LibreCAD_ICO.TabStop = False
        '
        'Chk_VisualStudioCode_ICO
        '
        Me.Chk_VisualStudioCode_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VisualStudioCode_ICO.Image = Global.RallaTix.My.Resources.Resources.VSCode2022
        resources.ApplyResources(Me.Chk_VisualStudioCode_ICO, "Chk_VisualStudioCode_ICO")
        Me.Chk_VisualStudioCode_ICO.Name = "Chk_VisualStudioCode_ICO"
        Me.Chk_VisualStudioCode_ICO.TabStop = False
        '
        'Chk_IrFanView_ICO
        '
        Me.Chk_IrFanView_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_IrFanView_ICO.Image = Global.RallaTix.My.Resources.Resources.irfranview
        resources.ApplyResources(Me.Chk_IrFanView_ICO, "Chk_IrFanView_ICO")
        Me.Chk_IrFanView_ICO.Name = "Chk_IrFanView_ICO"
        Me.Chk_IrFanView_ICO.TabStop = False
        '
        'Chk_AnyDesk_ICO
        '
        Me.Chk_AnyDesk_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AnyDesk_ICO.Image = Global.RallaTix.My.Resources.Resources.AnyDesk
        resources.ApplyResources(Me.Chk_AnyDesk_ICO, "Chk_AnyDesk_ICO")
        Me.Chk_AnyDesk_ICO.Name = "Chk_AnyDesk_ICO"
        Me.Chk_AnyDesk_ICO.TabStop = False
        '
        'Chk_GoogleDrive_ICO
        '
        Me.Chk_GoogleDrive_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GoogleDrive_ICO.Image = Global.RallaTix.My.Resources.Resources.googlebackup
        resources.ApplyResources(Me.Chk_GoogleDrive_ICO, "Chk_GoogleDrive_ICO")
        Me.Chk_GoogleDrive_ICO.Name = "Chk_GoogleDrive_ICO"
        Me.Chk_GoogleDrive_ICO.TabStop = False
        '
        'Chk_AnyDesk
        '
        resources.ApplyResources(Me.Chk_AnyDesk, "Chk_AnyDesk")
        Me.Chk_AnyDesk.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AnyDesk.FlatAppearance.BorderSize = 0
        Me.Chk_AnyDesk.ForeColor = System.Drawing.Color.Black
        Me.Chk_AnyDesk.Name = "Chk_AnyDesk"
        Me.Chk_AnyDesk.Tag = "Sharing"
        Me.Chk_AnyDesk.UseVisualStyleBackColor = True
        '
        'Chk_Dropbox_ICO
        '
        Me.Chk_Dropbox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Dropbox_ICO.Image = Global.RallaTix.My.Resources.Resources.dropbox
        resources.ApplyResources(Me.Chk_Dropbox_ICO, "Chk_Dropbox_ICO")
        Me.Chk_Dropbox_ICO.Name = "Chk_Dropbox_ICO"
        Me.Chk_Dropbox_ICO.TabStop = False
        '
        'Chk_Redist2022x64_ICO
        '
        Me.Chk_Redist2022x64_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Redist2022x64_ICO.Image = Global.RallaTix.My.Resources.Resources.VCRuntimeIconApp
        resources.ApplyResources(Me.Chk_Redist2022x64_ICO, "Chk_Redist2022x64_ICO")
        Me.Chk_Redist2022x64_ICO.Name = "Chk_Redist2022x64_ICO"
        Me.Chk_Redist2022x64_ICO.TabStop = False
        '
        'Chk_Atom
        '
        resources.ApplyResources(Me.Chk_Atom, "Chk_Atom")
        Me.Chk_Atom.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Atom.FlatAppearance.BorderSize = 0
        Me.Chk_Atom.ForeColor = System.Drawing.Color.Black
        Me.Chk_Atom.Name = "Chk_Atom"
        Me.Chk_Atom.Tag = "Developer"
        Me.Chk_Atom.UseVisualStyleBackColor = True
        '
        'Chk_eMule_ICO
        '
        Me.Chk_eMule_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_eMule_ICO.Image = Global.RallaTix.My.Resources.Resources.emule
        resources.ApplyResources(Me.Chk_eMule_ICO, "Chk_eMule_ICO")
        Me.Chk_eMule_ICO.Name = "Chk_eMule_ICO"
        Me.Chk_eMule_ICO.TabStop = False
        '
        'Chk_SpeedCrunch
        '
        resources.ApplyResources(Me.Chk_SpeedCrunch, "Chk_SpeedCrunch")
        Me.Chk_SpeedCrunch.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SpeedCrunch.FlatAppearance.BorderSize = 0
        Me.Chk_SpeedCrunch.ForeColor = System.Drawing.Color.Black
        Me.Chk_SpeedCrunch.Name = "Chk_SpeedCrunch"
        Me.Chk_SpeedCrunch.Tag = "Developer"
        Me.Chk_SpeedCrunch.UseVisualStyleBackColor = True
        '
        'Chk_DavMail_ICO
        '
        Me.Chk_DavMail_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_DavMail_ICO.Image = Global.RallaTix.My.Resources.Resources.davmail
        resources.ApplyResources(Me.Chk_DavMail_ICO, "Chk_DavMail_ICO")
        Me.Chk_DavMail_ICO.Name = "Chk_DavMail_ICO"
        Me.Chk_DavMail_ICO.TabStop = False
        '
        'Chk_SpeedCrunch_ICO
        '
        Me.Chk_SpeedCrunch_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SpeedCrunch_ICO.Image = Global.RallaTix.My.Resources.Resources.SpeedCrunch
        resources.ApplyResources(Me.Chk_SpeedCrunch_ICO, "Chk_SpeedCrunch_ICO")
        Me.Chk_SpeedCrunch_ICO.Name = "Chk_SpeedCrunch_ICO"
        Me.Chk_SpeedCrunch_ICO.TabStop = False
        '
        'Chk_VMwareHC_ICO
        '
        Me.Chk_VMwareHC_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VMwareHC_ICO.Image = Global.RallaTix.My.Resources.Resources.vmwarehorizon
        resources.ApplyResources(Me.Chk_VMwareHC_ICO, "Chk_VMwareHC_ICO")
        Me.Chk_VMwareHC_ICO.Name = "Chk_VMwareHC_ICO"
        Me.Chk_VMwareHC_ICO.TabStop = False
        '
        'Chk_Discord_ICO
        '
        Me.Chk_Discord_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Discord_ICO.Image = Global.RallaTix.My.Resources.Resources.discord
        resources.ApplyResources(Me.Chk_Discord_ICO, "Chk_Discord_ICO")
        Me.Chk_Discord_ICO.Name = "Chk_Discord_ICO"
        Me.Chk_Discord_ICO.TabStop = False
        '
        'Chk_Icloud_ICO
        '
        Me.Chk_Icloud_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Icloud_ICO.Image = Global.RallaTix.My.Resources.Resources.iCloud
        resources.ApplyResources(Me.Chk_Icloud_ICO, "Chk_Icloud_ICO")
        Me.Chk_Icloud_ICO.Name = "Chk_Icloud_ICO"
        Me.Chk_Icloud_ICO.TabStop = False
        '
        'Chk_GitHubDesktop_ICO
        '
        Me.Chk_GitHubDesktop_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_GitHubDesktop_ICO.Image = Global.RallaTix.My.Resources.Resources.GitHubDesktop
        resources.ApplyResources(Me.Chk_GitHubDesktop_ICO, "Chk_GitHubDesktop_ICO")
        Me.Chk_GitHubDesktop_ICO.Name = "Chk_GitHubDesktop_ICO"
        Me.Chk_GitHubDesktop_ICO.TabStop = False
        '
        'Chk_GitHubDesktop
        '
        resources.ApplyResources(Me.Chk_GitHubDesktop, "Chk_GitHubDesktop")
        Me.Chk_GitHubDesktop.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GitHubDesktop.FlatAppearance.BorderSize = 0
        Me.Chk_GitHubDesktop.ForeColor = System.Drawing.Color.Black
        Me.Chk_GitHubDesktop.Name = "Chk_GitHubDesktop"
        Me.Chk_GitHubDesktop.Tag = "Developer"
        Me.Chk_GitHubDesktop.UseVisualStyleBackColor = True
        '
        'Chk_VirtualBox_ICO
        '
        Me.Chk_VirtualBox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_VirtualBox_ICO.Image = Global.RallaTix.My.Resources.Resources.virtualbox
        resources.ApplyResources(Me.Chk_VirtualBox_ICO, "Chk_VirtualBox_ICO")
        Me.Chk_VirtualBox_ICO.Name = "Chk_VirtualBox_ICO"
        Me.Chk_VirtualBox_ICO.TabStop = False
        '
        'Chk_mRemoteNG_ICO
        '
        Me.Chk_mRemoteNG_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_mRemoteNG_ICO.Image = Global.RallaTix.My.Resources.Resources.mremoteng
        resources.ApplyResources(Me.Chk_mRemoteNG_ICO, "Chk_mRemoteNG_ICO")
        Me.Chk_mRemoteNG_ICO.Name = "Chk_mRemoteNG_ICO"
        Me.Chk_mRemoteNG_ICO.TabStop = False
        '
        'Chk_Freeplane_ICO
        '
        Me.Chk_Freeplane_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Freeplane_ICO.Image = Global.RallaTix.My.Resources.Resources.Freeplane
        resources.ApplyResources(Me.Chk_Freeplane_ICO, "Chk_Freeplane_ICO")
        Me.Chk_Freeplane_ICO.Name = "Chk_Freeplane_ICO"
        Me.Chk_Freeplane_ICO.TabStop = False
        '
        'Chk_Freeplane
        '
        resources.ApplyResources(Me.Chk_Freeplane, "Chk_Freeplane")
        Me.Chk_Freeplane.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Freeplane.FlatAppearance.BorderSize = 0
        Me.Chk_Freeplane.ForeColor = System.Drawing.Color.Black
        Me.Chk_Freeplane.Name = "Chk_Freeplane"
        Me.Chk_Freeplane.Tag = "Developer"
        Me.Chk_Freeplane.UseVisualStyleBackColor = True
        '
        'Chk_eMClient_ICO
        '
        Me.Chk_eMClient_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_eMClient_ICO.Image = Global.RallaTix.My.Resources.Resources.emclient
        resources.ApplyResources(Me.Chk_eMClient_ICO, "Chk_eMClient_ICO")
        Me.Chk_eMClient_ICO.Name = "Chk_eMClient_ICO"
        Me.Chk_eMClient_ICO.TabStop = False
        '
        'Chk_TeamViewer_ICO
        '
        Me.Chk_TeamViewer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_TeamViewer_ICO.Image = Global.RallaTix.My.Resources.Resources.teamviewer
        resources.ApplyResources(Me.Chk_TeamViewer_ICO, "Chk_TeamViewer_ICO")
        Me.Chk_TeamViewer_ICO.Name = "Chk_TeamViewer_ICO"
        Me.Chk_TeamViewer_ICO.TabStop = False
        '
        'Chk_OBSStudio
        '
        resources.ApplyResources(Me.Chk_OBSStudio, "Chk_OBSStudio")
        Me.Chk_OBSStudio.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OBSStudio.FlatAppearance.BorderSize = 0
        Me.Chk_OBSStudio.ForeColor = System.Drawing.Color.Black
        Me.Chk_OBSStudio.Name = "Chk_OBSStudio"
        Me.Chk_OBSStudio.Tag = "MediaTools"
        Me.Chk_OBSStudio.UseVisualStyleBackColor = True
        '
        'Chk_Nextcloud_ICO
        '
        Me.Chk_Nextcloud_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Nextcloud_ICO.Image = Global.RallaTix.My.Resources.Resources.nextcloud
        resources.ApplyResources(Me.Chk_Nextcloud_ICO, "Chk_Nextcloud_ICO")
        Me.Chk_Nextcloud_ICO.Name = "Chk_Nextcloud_ICO"
        Me.Chk_Nextcloud_ICO.TabStop = False
        '
        'Chk_Brackets_ICO
        '
        Me.Chk_Brackets_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Brackets_ICO.Image = Global.RallaTix.My.Resources.Resources.brackets
        resources.ApplyResources(Me.Chk_Brackets_ICO, "Chk_Brackets_ICO")
        Me.Chk_Brackets_ICO.Name = "Chk_Brackets_ICO"
        Me.Chk_Brackets_ICO.TabStop = False
        '
        'Chk_Wireshark_ICO
        '
        Me.Chk_Wireshark_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Wireshark_ICO.Image = Global.RallaTix.My.Resources.Resources.wireshark
        resources.ApplyResources(Me.Chk_Wireshark_ICO, "Chk_Wireshark_ICO")
        Me.Chk_Wireshark_ICO.Name = "Chk_Wireshark_ICO"
        Me.Chk_Wireshark_ICO.TabStop = False
        '
        'Chk_ResilioSync_ICO
        '
        Me.Chk_ResilioSync_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_ResilioSync_ICO.Image = Global.RallaTix.My.Resources.Resources.ResilioSync
        resources.ApplyResources(Me.Chk_ResilioSync_ICO, "Chk_ResilioSync_ICO")
        Me.Chk_ResilioSync_ICO.Name = "Chk_ResilioSync_ICO"
        Me.Chk_ResilioSync_ICO.TabStop = False
        '
        'Chk_QBTorrent_ICO
        '
        Me.Chk_QBTorrent_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_QBTorrent_ICO.Image = Global.RallaTix.My.Resources.Resources.qbtorrent
        resources.ApplyResources(Me.Chk_QBTorrent_ICO, "Chk_QBTorrent_ICO")
        Me.Chk_QBTorrent_ICO.Name = "Chk_QBTorrent_ICO"
        Me.Chk_QBTorrent_ICO.TabStop = False
        '
        'Chk_OwnCloud_ICO
        '
        Me.Chk_OwnCloud_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OwnCloud_ICO.Image = Global.RallaTix.My.Resources.Resources.owncloud
        resources.ApplyResources(Me.Chk_OwnCloud_ICO, "Chk_OwnCloud_ICO")
        Me.Chk_OwnCloud_ICO.Name = "Chk_OwnCloud_ICO"
        Me.Chk_OwnCloud_ICO.TabStop = False
        '
        'Chk_WinSCP_ICO
        '
        Me.Chk_WinSCP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WinSCP_ICO.Image = Global.RallaTix.My.Resources.Resources.winscp
        resources.ApplyResources(Me.Chk_WinSCP_ICO, "Chk_WinSCP_ICO")
        Me.Chk_WinSCP_ICO.Name = "Chk_WinSCP_ICO"
        Me.Chk_WinSCP_ICO.TabStop = False
        '
        'Chk_PDFViewer_ICO
        '
        Me.Chk_PDFViewer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PDFViewer_ICO.Image = Global.RallaTix.My.Resources.Resources.PDF_XChangeViewe
        resources.ApplyResources(Me.Chk_PDFViewer_ICO, "Chk_PDFViewer_ICO")
        Me.Chk_PDFViewer_ICO.Name = "Chk_PDFViewer_ICO"
        Me.Chk_PDFViewer_ICO.TabStop = False
        '
        'Chk_CMake_ICO
        '
        Me.Chk_CMake_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CMake_ICO.Image = Global.RallaTix.My.Resources.Resources.cmake
        resources.ApplyResources(Me.Chk_CMake_ICO, "Chk_CMake_ICO")
        Me.Chk_CMake_ICO.Name = "Chk_CMake_ICO"
        Me.Chk_CMake_ICO.TabStop = False
        '
        'chk_WinDirStat_ICO
        '
        Me.chk_WinDirStat_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_WinDirStat_ICO.Image = Global.RallaTix.My.Resources.Resources.windirstat
        resources.ApplyResources(Me.chk_WinDirStat_ICO, "chk_WinDirStat_ICO")
        Me.chk_WinDirStat_ICO.Name = "chk_WinDirStat_ICO"
        Me.chk_WinDirStat_ICO.TabStop = False
        '
        'Chk_OBSStudio_ICO
        '
        Me.Chk_OBSStudio_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OBSStudio_ICO.Image = Global.RallaTix.My.Resources.Resources.OBSStudio
        resources.ApplyResources(Me.Chk_OBSStudio_ICO, "Chk_OBSStudio_ICO")
        Me.Chk_OBSStudio_ICO.Name = "Chk_OBSStudio_ICO"
        Me.Chk_OBSStudio_ICO.TabStop = False
        '
        'Chk_TortoiseSVN_ICO
        '
        Me.Chk_TortoiseSVN_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_TortoiseSVN_ICO.Image = Global.RallaTix.My.Resources.Resources.tortoisesvn
        resources.ApplyResources(Me.Chk_TortoiseSVN_ICO, "Chk_TortoiseSVN_ICO")
        Me.Chk_TortoiseSVN_ICO.Name = "Chk_TortoiseSVN_ICO"
        Me.Chk_TortoiseSVN_ICO.TabStop = False
        '
        'Chk_WhatsApp_ICO
        '
        Me.Chk_WhatsApp_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_WhatsApp_ICO.Image = Global.RallaTix.My.Resources.Resources.whatsapp
        resources.ApplyResources(Me.Chk_WhatsApp_ICO, "Chk_WhatsApp_ICO")
        Me.Chk_WhatsApp_ICO.Name = "Chk_WhatsApp_ICO"
        Me.Chk_WhatsApp_ICO.TabStop = False
        '
        'CHk_SanBoxie_ICO
        '
        Me.CHk_SanBoxie_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.CHk_SanBoxie_ICO.Image = Global.RallaTix.My.Resources.Resources.sandboxie
        resources.ApplyResources(Me.CHk_SanBoxie_ICO, "CHk_SanBoxie_ICO")
        Me.CHk_SanBoxie_ICO.Name = "CHk_SanBoxie_ICO"
        Me.CHk_SanBoxie_ICO.TabStop = False
        '
        'Chk_DriverEasy_ICO
        '
        Me.Chk_DriverEasy_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_DriverEasy_ICO.Image = Global.RallaTix.My.Resources.Resources.drivereasy_png_32x32
        resources.ApplyResources(Me.Chk_DriverEasy_ICO, "Chk_DriverEasy_ICO")
        Me.Chk_DriverEasy_ICO.Name = "Chk_DriverEasy_ICO"
        Me.Chk_DriverEasy_ICO.TabStop = False
        '
        'Chk_Frhed_ICO
        '
        Me.Chk_Frhed_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Frhed_ICO.Image = Global.RallaTix.My.Resources.Resources.frhed
        resources.ApplyResources(Me.Chk_Frhed_ICO, "Chk_Frhed_ICO")
        Me.Chk_Frhed_ICO.Name = "Chk_Frhed_ICO"
        Me.Chk_Frhed_ICO.TabStop = False
        '
        'Chk_Codeblocks_ICO
        '
        Me.Chk_Codeblocks_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Codeblocks_ICO.Image = Global.RallaTix.My.Resources.Resources.codeblocks
        resources.ApplyResources(Me.Chk_Codeblocks_ICO, "Chk_Codeblocks_ICO")
        Me.Chk_Codeblocks_ICO.Name = "Chk_Codeblocks_ICO"
        Me.Chk_Codeblocks_ICO.TabStop = False
        '
        'Chk_Gpg4win_ICO
        '
        Me.Chk_Gpg4win_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Gpg4win_ICO.Image = Global.RallaTix.My.Resources.Resources.gpg4win
        resources.ApplyResources(Me.Chk_Gpg4win_ICO, "Chk_Gpg4win_ICO")
        Me.Chk_Gpg4win_ICO.Name = "Chk_Gpg4win_ICO"
        Me.Chk_Gpg4win_ICO.TabStop = False
        '
        'Chk_MusicBrainzPicard
        '
        resources.ApplyResources(Me.Chk_MusicBrainzPicard, "Chk_MusicBrainzPicard")
        Me.Chk_MusicBrainzPicard.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MusicBrainzPicard.FlatAppearance.BorderSize = 0
        Me.Chk_MusicBrainzPicard.ForeColor = System.Drawing.Color.Black
        Me.Chk_MusicBrainzPicard.Name = "Chk_MusicBrainzPicard"
        Me.Chk_MusicBrainzPicard.Tag = "MediaTools"
        Me.Chk_MusicBrainzPicard.UseVisualStyleBackColor = True
        '
        'Chk_RStudio_ICO
        '
        Me.Chk_RStudio_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_RStudio_ICO.Image = Global.RallaTix.My.Resources.Resources.rstudio
        resources.ApplyResources(Me.Chk_RStudio_ICO, "Chk_RStudio_ICO")
        Me.Chk_RStudio_ICO.Name = "Chk_RStudio_ICO"
        Me.Chk_RStudio_ICO.TabStop = False
        '
        'Chk_Git_ICO
        '
        Me.Chk_Git_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Git_ICO.Image = Global.RallaTix.My.Resources.Resources.git
        resources.ApplyResources(Me.Chk_Git_ICO, "Chk_Git_ICO")
        Me.Chk_Git_ICO.Name = "Chk_Git_ICO"
        Me.Chk_Git_ICO.TabStop = False
        '
        'Chk_PDFViewer
        '
        resources.ApplyResources(Me.Chk_PDFViewer, "Chk_PDFViewer")
        Me.Chk_PDFViewer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PDFViewer.FlatAppearance.BorderSize = 0
        Me.Chk_PDFViewer.ForeColor = System.Drawing.Color.Black
        Me.Chk_PDFViewer.Name = "Chk_PDFViewer"
        Me.Chk_PDFViewer.Tag = "MediaTools"
        Me.Chk_PDFViewer.UseVisualStyleBackColor = True
        '
        'Chk_CoreFTP_ICO
        '
        Me.Chk_CoreFTP_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CoreFTP_ICO.Image = Global.RallaTix.My.Resources.Resources.coreftp
        resources.ApplyResources(Me.Chk_CoreFTP_ICO, "Chk_CoreFTP_ICO")
        Me.Chk_CoreFTP_ICO.Name = "Chk_CoreFTP_ICO"
        Me.Chk_CoreFTP_ICO.TabStop = False
        '
        'Chk_Putty_ICO
        '
        Me.Chk_Putty_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Putty_ICO.Image = Global.RallaTix.My.Resources.Resources.putty
        resources.ApplyResources(Me.Chk_Putty_ICO, "Chk_Putty_ICO")
        Me.Chk_Putty_ICO.Name = "Chk_Putty_ICO"
        Me.Chk_Putty_ICO.TabStop = False
        '
        'Chk_NotePad_ICO
        '
        Me.Chk_NotePad_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_NotePad_ICO.Image = Global.RallaTix.My.Resources.Resources.notepad__
        resources.ApplyResources(Me.Chk_NotePad_ICO, "Chk_NotePad_ICO")
        Me.Chk_NotePad_ICO.Name = "Chk_NotePad_ICO"
        Me.Chk_NotePad_ICO.TabStop = False
        '
        'Chk_MusicBrainzPicard_ICO
        '
        Me.Chk_MusicBrainzPicard_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MusicBrainzPicard_ICO.Image = Global.RallaTix.My.Resources.Resources.MusicBrainzPicard
        resources.ApplyResources(Me.Chk_MusicBrainzPicard_ICO, "Chk_MusicBrainzPicard_ICO")
        Me.Chk_MusicBrainzPicard_ICO.Name = "Chk_MusicBrainzPicard_ICO"
        Me.Chk_MusicBrainzPicard_ICO.TabStop = False
        '
        'Chk_Viber_ICO
        '
        Me.Chk_Viber_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Viber_ICO.Image = Global.RallaTix.My.Resources.Resources.viber
        resources.ApplyResources(Me.Chk_Viber_ICO, "Chk_Viber_ICO")
        Me.Chk_Viber_ICO.Name = "Chk_Viber_ICO"
        Me.Chk_Viber_ICO.TabStop = False
        '
        'chk_NoteTabLight_ICO
        '
        Me.chk_NoteTabLight_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_NoteTabLight_ICO.Image = Global.RallaTix.My.Resources.Resources.notetab
        resources.ApplyResources(Me.chk_NoteTabLight_ICO, "chk_NoteTabLight_ICO")
        Me.chk_NoteTabLight_ICO.Name = "chk_NoteTabLight_ICO"
    End Sub

End Class
