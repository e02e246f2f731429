Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.Chk_SUMo_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_SUMo_ICO.Image = My.Resources.Resources.sumo_png_32x32
        resources.ApplyResources(Me.Chk_SUMo_ICO, "Chk_SUMo_ICO")
        Me.Chk_SUMo_ICO.Name = "Chk_SUMo_ICO"
        Me.Chk_SUMo_ICO.TabStop = False
        '
        'Chk_Greenshot_ICO
        '
        Me.Chk_Greenshot_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Greenshot_ICO.Image = My.Resources.Resources.greenshot_png_32x32
        resources.ApplyResources(Me.Chk_Greenshot_ICO, "Chk_Greenshot_ICO")
        Me.Chk_Greenshot_ICO.Name = "Chk_Greenshot_ICO"
        Me.Chk_Greenshot_ICO.TabStop = False
        '
        'Chk_LogitechSetPoint_ICO
        '
        Me.Chk_LogitechSetPoint_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_LogitechSetPoint_ICO.Image = My.Resources.Resources.LogitechSetPoint
        resources.ApplyResources(Me.Chk_LogitechSetPoint_ICO, "Chk_LogitechSetPoint_ICO")
        Me.Chk_LogitechSetPoint_ICO.Name = "Chk_LogitechSetPoint_ICO"
        Me.Chk_LogitechSetPoint_ICO.TabStop = False
        '
        'Chk_AdvancedIPScanner_ICO
        '
        Me.Chk_AdvancedIPScanner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AdvancedIPScanner_ICO.Image = My.Resources.Resources.advancedipscanner_png_32x32
        resources.ApplyResources(Me.Chk_AdvancedIPScanner_ICO, "Chk_AdvancedIPScanner_ICO")
        Me.Chk_AdvancedIPScanner_ICO.Name = "Chk_AdvancedIPScanner_ICO"
        Me.Chk_AdvancedIPScanner_ICO.TabStop = False
        '
        'Chk_MultiCommander_ICO
        '
        Me.Chk_MultiCommander_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MultiCommander_ICO.Image = My.Resources.Resources.multicommander_png_32x32
        resources.ApplyResources(Me.Chk_MultiCommander_ICO, "Chk_MultiCommander_ICO")
        Me.Chk_MultiCommander_ICO.Name = "Chk_MultiCommander_ICO"
        Me.Chk_MultiCommander_ICO.TabStop = False
        '
        'Chk_Java8x86_ICO
        '
        Me.Chk_Java8x86_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Java8x86_ICO.Image = My.Resources.Resources.java_png_32x32
        resources.ApplyResources(Me.Chk_Java8x86_ICO, "Chk_Java8x86_ICO")
        Me.Chk_Java8x86_ICO.Name = "Chk_Java8x86_ICO"
        Me.Chk_Java8x86_ICO.TabStop = False
        '
        'Chk_NVDAScreenReader_ICO
        '
        Me.Chk_NVDAScreenReader_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_NVDAScreenReader_ICO.Image = My.Resources.Resources.nvda_png_32x32
        resources.ApplyResources(Me.Chk_NVDAScreenReader_ICO, "Chk_NVDAScreenReader_ICO")
        Me.Chk_NVDAScreenReader_ICO.Name = "Chk_NVDAScreenReader_ICO"
        Me.Chk_NVDAScreenReader_ICO.TabStop = False
        '
        'Chk_jetAudioBasic_ICO
        '
        Me.Chk_jetAudioBasic_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_jetAudioBasic_ICO.Image = My.Resources.Resources.jetaudio_png_32x32
        resources.ApplyResources(Me.Chk_jetAudioBasic_ICO, "Chk_jetAudioBasic_ICO")
        Me.Chk_jetAudioBasic_ICO.Name = "Chk_jetAudioBasic_ICO"
        Me.Chk_jetAudioBasic_ICO.TabStop = False
        '
        'Chk_OpenVPN_ICO
        '
        Me.Chk_OpenVPN_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OpenVPN_ICO.Image = My.Resources.Resources.openvpn_png_32x32
        resources.ApplyResources(Me.Chk_OpenVPN_ICO, "Chk_OpenVPN_ICO")
        Me.Chk_OpenVPN_ICO.Name = "Chk_OpenVPN_ICO"
        Me.Chk_OpenVPN_ICO.TabStop = False
        '
        'Chk_MediaMonkey_ICO
        '
        Me.Chk_MediaMonkey_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MediaMonkey_ICO.Image = My.Resources.Resources.mediamonkey_png_32x32
        resources.ApplyResources(Me.Chk_MediaMonkey_ICO, "Chk_MediaMonkey_ICO")
        Me.Chk_MediaMonkey_ICO.Name = "Chk_MediaMonkey_ICO"
        Me.Chk_MediaMonkey_ICO.TabStop = False
        '
        'Chk_HashTab_ICO
        '
        Me.Chk_HashTab_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HashTab_ICO.Image = My.Resources.Resources.hashtab_png_32x32
        resources.ApplyResources(Me.Chk_HashTab_ICO, "Chk_HashTab_ICO")
        Me.Chk_HashTab_ICO.Name = "Chk_HashTab_ICO"
        Me.Chk_HashTab_ICO.TabStop = False
        '
        'Chk_Klite_ICO
        '
        Me.Chk_Klite_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_Klite_ICO.Image = My.Resources.Resources.mediaplayerclassic_png_32x32
        resources.ApplyResources(Me.Chk_Klite_ICO, "Chk_Klite_ICO")
        Me.Chk_Klite_ICO.Name = "Chk_Klite_ICO"
        Me.Chk_Klite_ICO.TabStop = False
        '
        'Chk_MPC_ICO
        '
        Me.Chk_MPC_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_MPC_ICO.Image = My.Resources.Resources.mediaplayerclassic_png_32x32
        resources.ApplyResources(Me.Chk_MPC_ICO, "Chk_MPC_ICO")
        Me.Chk_MPC_ICO.Name = "Chk_MPC_ICO"
        Me.Chk_MPC_ICO.TabStop = False
        '
        'Chk_DoNotSpy10_ICO
        '
        Me.Chk_DoNotSpy10_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_DoNotSpy10_ICO.Image = My.Resources.Resources.donotspy_png_32x32
        resources.ApplyResources(Me.Chk_DoNotSpy10_ICO, "Chk_DoNotSpy10_ICO")
        Me.Chk_DoNotSpy10_ICO.Name = "Chk_DoNotSpy10_ICO"
        Me.Chk_DoNotSpy10_ICO.TabStop = False
        '
        'CHk_CCleaner_ICO
        '
        Me.CHk_CCleaner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.CHk_CCleaner_ICO.Image = My.Resources.Resources.CCleaner_PNG_32x321
        resources.ApplyResources(Me.CHk_CCleaner_ICO, "CHk_CCleaner_ICO")
        Me.CHk_CCleaner_ICO.Name = "CHk_CCleaner_ICO"
        Me.CHk_CCleaner_ICO.TabStop = False
        '
        'Chk_OpenShell_ICO
        '
        Me.Chk_OpenShell_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_OpenShell_ICO.Image = My.Resources.Resources.classicshell_png_32x32
        resources.ApplyResources(Me.Chk_OpenShell_ICO, "Chk_OpenShell_ICO")
        Me.Chk_OpenShell_ICO.Name = "Chk_OpenShell_ICO"
        Me.Chk_OpenShell_ICO.TabStop = False
        '
        'Chk_HostsMan_ICO
        '
        Me.Chk_HostsMan_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HostsMan_ICO.Image = My.Resources.Resources.hostman_png_32x32
        resources.ApplyResources(Me.Chk_HostsMan_ICO, "Chk_HostsMan_ICO")
        Me.Chk_HostsMan_ICO.Name = "Chk_HostsMan_ICO"
        Me.Chk_HostsMan_ICO.TabStop = False
        '
        'Chk_AdvancedSystemCare_ICO
        '
        Me.Chk_AdvancedSystemCare_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AdvancedSystemCare_ICO.Image = My.Resources.Resources.advancedsystemcare_png_32x32
        resources.ApplyResources(Me.Chk_AdvancedSystemCare_ICO, "Chk_AdvancedSystemCare_ICO")
        Me.Chk_AdvancedSystemCare_ICO.Name = "Chk_AdvancedSystemCare_ICO"
        Me.Chk_AdvancedSystemCare_ICO.TabStop = False
        '
        'Chk_CamStudio_ICO
        '
        Me.Chk_CamStudio_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CamStudio_ICO.Image = My.Resources.Resources.camstudio_png_32x32
        resources.ApplyResources(Me.Chk_CamStudio_ICO, "Chk_CamStudio_ICO")
        Me.Chk_CamStudio_ICO.Name = "Chk_CamStudio_ICO"
        Me.Chk_CamStudio_ICO.TabStop = False
        '
        'Chk_CopyHandler_ICO
        '
        Me.Chk_CopyHandler_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CopyHandler_ICO.Image = My.Resources.Resources.copyhandler_png_32x32
        resources.ApplyResources(Me.Chk_CopyHandler_ICO, "Chk_CopyHandler_ICO")
        Me.Chk_CopyHandler_ICO.Name = "Chk_CopyHandler_ICO"
        Me.Chk_CopyHandler_ICO.TabStop = False
        '
        'Chk_HotspotShield_ICO
        '
        Me.Chk_HotspotShield_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_HotspotShield_ICO.Image = My.Resources.Resources.hotspotshield_png_32x32
        resources.ApplyResources(Me.Chk_HotspotShield_ICO, "Chk_HotspotShield_ICO")
        Me.Chk_HotspotShield_ICO.Name = "Chk_HotspotShield_ICO"
        Me.Chk_HotspotShield_ICO.TabStop = False
        '
        'Chk_BOINC_ICO
        '
        Me.Chk_BOINC_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_BOINC_ICO.Image = My.Resources.Resources.boinc
        resources.ApplyResources(Me.Chk_BOINC_ICO, "Chk_BOINC_ICO")
        Me.Chk_BOINC_ICO.Name = "Chk_BOINC_ICO"
        Me.Chk_BOINC_ICO.TabStop = False
        '
        'Chk_AutoRunOrganizer_ICO
        '
        Me.Chk_AutoRunOrganizer_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AutoRunOrganizer_ICO.Image = My.Resources.Resources.autorunorganizer_png_32x32
        resources.ApplyResources(Me.Chk_AutoRunOrganizer_ICO, "Chk_AutoRunOrganizer_ICO")
        Me.Chk_AutoRunOrganizer_ICO.Name = "Chk_AutoRunOrganizer_ICO"
        Me.Chk_AutoRunOrganizer_ICO.TabStop = False
        '
        'Chk_autohotkey_ICO
        '
        Me.Chk_autohotkey_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_autohotkey_ICO.Image = My.Resources.Resources.autohotkey_png_32x32
        resources.ApplyResources(Me.Chk_autohotkey_ICO, "Chk_autohotkey_ICO")
        Me.Chk_autohotkey_ICO.Name = "Chk_autohotkey_ICO"
        Me.Chk_autohotkey_ICO.TabStop = False
        '
        'Chk_AngryIPScanner_ICO
        '
        Me.Chk_AngryIPScanner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_AngryIPScanner_ICO.Image = My.Resources.Resources.angryipscanner_png_32x32
        resources.ApplyResources(Me.Chk_AngryIPScanner_ICO, "Chk_AngryIPScanner_ICO")
        Me.Chk_AngryIPScanner_ICO.Name = "Chk_AngryIPScanner_ICO"
        Me.Chk_AngryIPScanner_ICO.TabStop = False
        '
        'Panel_PortableSoftwareHeader
        '
        Me.Panel_PortableSoftwareHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel_PortableSoftwareHeader.Controls.Add(Me.ChkBxCollapsePortableSoftware)
        Me.Panel_PortableSoftwareHeader.Controls.Add(Me.PctBxPorableApps)
        Me.Panel_PortableSoftwareHeader.Controls.Add(Me.PctBxExpandPortableApps)
        Me.Panel_PortableSoftwareHeader.Controls.Add(Me.Lbl_PortableSoftwareHeader)
        Me.Panel_PortableSoftwareHeader.Controls.Add(Me.PctBxPortableApps)
        Me.Panel_PortableSoftwareHeader.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Panel_PortableSoftwareHeader, "Panel_PortableSoftwareHeader")
        Me.Panel_PortableSoftwareHeader.Name = "Panel_PortableSoftwareHeader"
        '
        'ChkBxCollapsePortableSoftware
        '
        resources.ApplyResources(Me.ChkBxCollapsePortableSoftware, "ChkBxCollapsePortableSoftware")
        Me.ChkBxCollapsePortableSoftware.Name = "ChkBxCollapsePortableSoftware"
        Me.ChkBxCollapsePortableSoftware.ThreeState = True
        Me.ChkBxCollapsePortableSoftware.UseVisualStyleBackColor = True
        '
        'PctBxPorableApps
        '
        Me.PctBxPorableApps.Image = My.Resources.Resources.USBPortable
        resources.ApplyResources(Me.PctBxPorableApps, "PctBxPorableApps")
        Me.PctBxPorableApps.Name = "PctBxPorableApps"
        Me.PctBxPorableApps.TabStop = False
        '
        'PctBxExpandPortableApps
        '
        Me.PctBxExpandPortableApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PctBxExpandPortableApps.Image = My.Resources.Resources.hideup
        resources.ApplyResources(Me.PctBxExpandPortableApps, "PctBxExpandPortableApps")
        Me.PctBxExpandPortableApps.Name = "PctBxExpandPortableApps"
        Me.PctBxExpandPortableApps.TabStop = False
        '
        'PctBxPortableApps
        '
        Me.PctBxPortableApps.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PctBxPortableApps, "PctBxPortableApps")
        Me.PctBxPortableApps.Image = My.Resources.Resources.folderdialognew1
        Me.PctBxPortableApps.Name = "PctBxPortableApps"
        Me.PctBxPortableApps.TabStop = False
        '
        'Panel_PortableApps
        '
        resources.ApplyResources(Me.Panel_PortableApps, "Panel_PortableApps")
        Me.Panel_PortableApps.BackColor = System.Drawing.Color.White
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableBitdefenderUSB_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableBitdefenderUSB)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAeroAdmin_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAeroAdmin)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAnyDeskPortable_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAnyDeskPortable)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableOOShutUp_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableOOShutUp)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAdwCleaner_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRecuva_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableAdwCleaner)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRecuva)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRKill_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableASSSDBenchmark_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRKill)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRogueKillerx86_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableASSSDBenchmark)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRogueKillerx86)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRogueKillerx64_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableCCleaner_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRogueKillerx64)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableKasperskyTDSSKiller)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRufus_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableCCleaner)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableRufus)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableKasperskyTDSSKiller_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSpeccy_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableComboFix_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSpeccy)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSpeedyFox_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableComboFix)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSpeedyFox)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSubtitleWorkshop_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDefraggler_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSubtitleWorkshop)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableInSpectre)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSysinternalsSuite_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDefraggler)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableSysinternalsSuite)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableInSpectre_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableTorBrowser_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDesktopOK_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableTorBrowser)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableGPUZ)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableUltimateWindowsTweaker_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDesktopOK)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableUltimateWindowsTweaker)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableGPUZ_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWindowsRepair_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDesktopOKx64_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWindowsRepair)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableGeekUninstaller)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWindowsUpdateMiniTool_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDesktopOKx64)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWindowsUpdateMiniTool)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableGeekUninstaller_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWSUSOfflineUpdates_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDDU_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableWSUSOfflineUpdates)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDShutdown)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDDU)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDShutdown_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDOSBox_ICO)
        Me.Panel_PortableApps.Controls.Add(Me.Chk_PortableDOSBox)
        Me.Panel_PortableApps.Name = "Panel_PortableApps"
        '
        'Chk_PortableBitdefenderUSB_ICO
        '
        Me.Chk_PortableBitdefenderUSB_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableBitdefenderUSB_ICO.Image = My.Resources.Resources.BitdefenderUSBImmunizer
        resources.ApplyResources(Me.Chk_PortableBitdefenderUSB_ICO, "Chk_PortableBitdefenderUSB_ICO")
        Me.Chk_PortableBitdefenderUSB_ICO.Name = "Chk_PortableBitdefenderUSB_ICO"
        Me.Chk_PortableBitdefenderUSB_ICO.TabStop = False
        '
        'Chk_PortableBitdefenderUSB
        '
        resources.ApplyResources(Me.Chk_PortableBitdefenderUSB, "Chk_PortableBitdefenderUSB")
        Me.Chk_PortableBitdefenderUSB.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableBitdefenderUSB.FlatAppearance.BorderSize = 0
        Me.Chk_PortableBitdefenderUSB.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableBitdefenderUSB.Name = "Chk_PortableBitdefenderUSB"
        Me.Chk_PortableBitdefenderUSB.Tag = "Portable"
        Me.Chk_PortableBitdefenderUSB.UseVisualStyleBackColor = True
        '
        'Chk_PortableAeroAdmin_ICO
        '
        Me.Chk_PortableAeroAdmin_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableAeroAdmin_ICO.Image = My.Resources.Resources.AeroAdmin
        resources.ApplyResources(Me.Chk_PortableAeroAdmin_ICO, "Chk_PortableAeroAdmin_ICO")
        Me.Chk_PortableAeroAdmin_ICO.Name = "Chk_PortableAeroAdmin_ICO"
        Me.Chk_PortableAeroAdmin_ICO.TabStop = False
        '
        'Chk_PortableAeroAdmin
        '
        resources.ApplyResources(Me.Chk_PortableAeroAdmin, "Chk_PortableAeroAdmin")
        Me.Chk_PortableAeroAdmin.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableAeroAdmin.FlatAppearance.BorderSize = 0
        Me.Chk_PortableAeroAdmin.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableAeroAdmin.Name = "Chk_PortableAeroAdmin"
        Me.Chk_PortableAeroAdmin.Tag = "Sharing"
        Me.Chk_PortableAeroAdmin.UseVisualStyleBackColor = True
        '
        'Chk_PortableAnyDeskPortable_ICO
        '
        Me.Chk_PortableAnyDeskPortable_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableAnyDeskPortable_ICO.Image = My.Resources.Resources.AnyDesk
        resources.ApplyResources(Me.Chk_PortableAnyDeskPortable_ICO, "Chk_PortableAnyDeskPortable_ICO")
        Me.Chk_PortableAnyDeskPortable_ICO.Name = "Chk_PortableAnyDeskPortable_ICO"
        Me.Chk_PortableAnyDeskPortable_ICO.TabStop = False
        '
        'Chk_PortableAnyDeskPortable
        '
        resources.ApplyResources(Me.Chk_PortableAnyDeskPortable, "Chk_PortableAnyDeskPortable")
        Me.Chk_PortableAnyDeskPortable.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PortableAnyDeskPortable.FlatAppearance.BorderSize = 0
        Me.Chk_PortableAnyDeskPortable.ForeColor = System.Drawing.Color.Black
        Me.Chk_PortableAnyDeskPortable.Name = "Chk_PortableAnyDeskPortable"
        Me.Chk_PortableAnyDeskPortable.Tag = "Sharing"
        Me.Chk_PortableAnyDeskPortable.UseVisualStyleBackColor = True
        '
        'Chk_PortableOOShutUp_ICO
        '
        Me.Chk_PortableOOShutUp_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableOOShutUp_ICO.Image = My.Resources.Resources.OAndOShutup
        resources.ApplyResources(Me.Chk_PortableOOShutUp_ICO, "Chk_PortableOOShutUp_ICO")
        Me.Chk_PortableOOShutUp_ICO.Name = "Chk_PortableOOShutUp_ICO"
        Me.Chk_PortableOOShutUp_ICO.TabStop = False
        '
        'Chk_PortableAdwCleaner_ICO
        '
        Me.Chk_PortableAdwCleaner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableAdwCleaner_ICO.Image = My.Resources.Resources.AdwareCleaner
        resources.ApplyResources(Me.Chk_PortableAdwCleaner_ICO, "Chk_PortableAdwCleaner_ICO")
        Me.Chk_PortableAdwCleaner_ICO.Name = "Chk_PortableAdwCleaner_ICO"
        Me.Chk_PortableAdwCleaner_ICO.TabStop = False
        '
        'Chk_PortableRecuva_ICO
        '
        Me.Chk_PortableRecuva_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableRecuva_ICO.Image = My.Resources.Resources.Recuva
        resources.ApplyResources(Me.Chk_PortableRecuva_ICO, "Chk_PortableRecuva_ICO")
        Me.Chk_PortableRecuva_ICO.Name = "Chk_PortableRecuva_ICO"
        Me.Chk_PortableRecuva_ICO.TabStop = False
        '
        'Chk_PortableRKill_ICO
        '
        Me.Chk_PortableRKill_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableRKill_ICO.Image = My.Resources.Resources.RKill
        resources.ApplyResources(Me.Chk_PortableRKill_ICO, "Chk_PortableRKill_ICO")
        Me.Chk_PortableRKill_ICO.Name = "Chk_PortableRKill_ICO"
        Me.Chk_PortableRKill_ICO.TabStop = False
        '
        'Chk_PortableASSSDBenchmark_ICO
        '
        Me.Chk_PortableASSSDBenchmark_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableASSSDBenchmark_ICO.Image = My.Resources.Resources.ASSSDBenchmark
        resources.ApplyResources(Me.Chk_PortableASSSDBenchmark_ICO, "Chk_PortableASSSDBenchmark_ICO")
        Me.Chk_PortableASSSDBenchmark_ICO.Name = "Chk_PortableASSSDBenchmark_ICO"
        Me.Chk_PortableASSSDBenchmark_ICO.TabStop = False
        '
        'Chk_PortableRogueKillerx86_ICO
        '
        Me.Chk_PortableRogueKillerx86_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableRogueKillerx86_ICO.Image = My.Resources.Resources.RogueKiller
        resources.ApplyResources(Me.Chk_PortableRogueKillerx86_ICO, "Chk_PortableRogueKillerx86_ICO")
        Me.Chk_PortableRogueKillerx86_ICO.Name = "Chk_PortableRogueKillerx86_ICO"
        Me.Chk_PortableRogueKillerx86_ICO.TabStop = False
        '
        'Chk_PortableRogueKillerx64_ICO
        '
        Me.Chk_PortableRogueKillerx64_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableRogueKillerx64_ICO.Image = My.Resources.Resources.RogueKiller
        resources.ApplyResources(Me.Chk_PortableRogueKillerx64_ICO, "Chk_PortableRogueKillerx64_ICO")
        Me.Chk_PortableRogueKillerx64_ICO.Name = "Chk_PortableRogueKillerx64_ICO"
        Me.Chk_PortableRogueKillerx64_ICO.TabStop = False
        '
        'Chk_PortableCCleaner_ICO
        '
        Me.Chk_PortableCCleaner_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableCCleaner_ICO.Image = My.Resources.Resources.CCleaner_PNG_32x321
        resources.ApplyResources(Me.Chk_PortableCCleaner_ICO, "Chk_PortableCCleaner_ICO")
        Me.Chk_PortableCCleaner_ICO.Name = "Chk_PortableCCleaner_ICO"
        Me.Chk_PortableCCleaner_ICO.TabStop = False
        '
        'Chk_PortableRufus_ICO
        '
        Me.Chk_PortableRufus_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableRufus_ICO.Image = My.Resources.Resources.Rufus
        resources.ApplyResources(Me.Chk_PortableRufus_ICO, "Chk_PortableRufus_ICO")
        Me.Chk_PortableRufus_ICO.Name = "Chk_PortableRufus_ICO"
        Me.Chk_PortableRufus_ICO.TabStop = False
        '
        'Chk_PortableKasperskyTDSSKiller_ICO
        '
        Me.Chk_PortableKasperskyTDSSKiller_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableKasperskyTDSSKiller_ICO.Image = My.Resources.Resources.Kaspersky_Free1
        resources.ApplyResources(Me.Chk_PortableKasperskyTDSSKiller_ICO, "Chk_PortableKasperskyTDSSKiller_ICO")
        Me.Chk_PortableKasperskyTDSSKiller_ICO.Name = "Chk_PortableKasperskyTDSSKiller_ICO"
        Me.Chk_PortableKasperskyTDSSKiller_ICO.TabStop = False
        '
        'Chk_PortableSpeccy_ICO
        '
        Me.Chk_PortableSpeccy_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableSpeccy_ICO.Image = My.Resources.Resources.Speccy
        resources.ApplyResources(Me.Chk_PortableSpeccy_ICO, "Chk_PortableSpeccy_ICO")
        Me.Chk_PortableSpeccy_ICO.Name = "Chk_PortableSpeccy_ICO"
        Me.Chk_PortableSpeccy_ICO.TabStop = False
        '
        'Chk_PortableComboFix_ICO
        '
        Me.Chk_PortableComboFix_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableComboFix_ICO.Image = My.Resources.Resources.ComboFix
        resources.ApplyResources(Me.Chk_PortableComboFix_ICO, "Chk_PortableComboFix_ICO")
        Me.Chk_PortableComboFix_ICO.Name = "Chk_PortableComboFix_ICO"
        Me.Chk_PortableComboFix_ICO.TabStop = False
        '
        'Chk_PortableSpeedyFox_ICO
        '
        Me.Chk_PortableSpeedyFox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableSpeedyFox_ICO.Image = My.Resources.Resources.SpeedyFox2022
        resources.ApplyResources(Me.Chk_PortableSpeedyFox_ICO, "Chk_PortableSpeedyFox_ICO")
        Me.Chk_PortableSpeedyFox_ICO.Name = "Chk_PortableSpeedyFox_ICO"
        Me.Chk_PortableSpeedyFox_ICO.TabStop = False
        '
        'Chk_PortableSubtitleWorkshop_ICO
        '
        Me.Chk_PortableSubtitleWorkshop_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableSubtitleWorkshop_ICO.Image = My.Resources.Resources.SubtitleWorkshop
        resources.ApplyResources(Me.Chk_PortableSubtitleWorkshop_ICO, "Chk_PortableSubtitleWorkshop_ICO")
        Me.Chk_PortableSubtitleWorkshop_ICO.Name = "Chk_PortableSubtitleWorkshop_ICO"
        Me.Chk_PortableSubtitleWorkshop_ICO.TabStop = False
        '
        'Chk_PortableDefraggler_ICO
        '
        Me.Chk_PortableDefraggler_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDefraggler_ICO.Image = My.Resources.Resources.Defraggler
        resources.ApplyResources(Me.Chk_PortableDefraggler_ICO, "Chk_PortableDefraggler_ICO")
        Me.Chk_PortableDefraggler_ICO.Name = "Chk_PortableDefraggler_ICO"
        Me.Chk_PortableDefraggler_ICO.TabStop = False
        '
        'Chk_PortableSysinternalsSuite_ICO
        '
        Me.Chk_PortableSysinternalsSuite_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableSysinternalsSuite_ICO.Image = My.Resources.Resources.SysinternalsUtilities
        resources.ApplyResources(Me.Chk_PortableSysinternalsSuite_ICO, "Chk_PortableSysinternalsSuite_ICO")
        Me.Chk_PortableSysinternalsSuite_ICO.Name = "Chk_PortableSysinternalsSuite_ICO"
        Me.Chk_PortableSysinternalsSuite_ICO.TabStop = False
        '
        'Chk_PortableInSpectre_ICO
        '
        Me.Chk_PortableInSpectre_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableInSpectre_ICO.Image = My.Resources.Resources.InSpectre
        resources.ApplyResources(Me.Chk_PortableInSpectre_ICO, "Chk_PortableInSpectre_ICO")
        Me.Chk_PortableInSpectre_ICO.Name = "Chk_PortableInSpectre_ICO"
        Me.Chk_PortableInSpectre_ICO.TabStop = False
        '
        'Chk_PortableTorBrowser_ICO
        '
        Me.Chk_PortableTorBrowser_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableTorBrowser_ICO.Image = My.Resources.Resources.Tor
        resources.ApplyResources(Me.Chk_PortableTorBrowser_ICO, "Chk_PortableTorBrowser_ICO")
        Me.Chk_PortableTorBrowser_ICO.Name = "Chk_PortableTorBrowser_ICO"
        Me.Chk_PortableTorBrowser_ICO.TabStop = False
        '
        'Chk_PortableDesktopOK_ICO
        '
        Me.Chk_PortableDesktopOK_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDesktopOK_ICO.Image = My.Resources.Resources.DesktopOK
        resources.ApplyResources(Me.Chk_PortableDesktopOK_ICO, "Chk_PortableDesktopOK_ICO")
        Me.Chk_PortableDesktopOK_ICO.Name = "Chk_PortableDesktopOK_ICO"
        Me.Chk_PortableDesktopOK_ICO.TabStop = False
        '
        'Chk_PortableUltimateWindowsTweaker_ICO
        '
        Me.Chk_PortableUltimateWindowsTweaker_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableUltimateWindowsTweaker_ICO.Image = My.Resources.Resources.UltimateWindowsTweaker
        resources.ApplyResources(Me.Chk_PortableUltimateWindowsTweaker_ICO, "Chk_PortableUltimateWindowsTweaker_ICO")
        Me.Chk_PortableUltimateWindowsTweaker_ICO.Name = "Chk_PortableUltimateWindowsTweaker_ICO"
        Me.Chk_PortableUltimateWindowsTweaker_ICO.TabStop = False
        '
        'Chk_PortableGPUZ_ICO
        '
        Me.Chk_PortableGPUZ_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableGPUZ_ICO.Image = My.Resources.Resources.GPUZ
        resources.ApplyResources(Me.Chk_PortableGPUZ_ICO, "Chk_PortableGPUZ_ICO")
        Me.Chk_PortableGPUZ_ICO.Name = "Chk_PortableGPUZ_ICO"
        Me.Chk_PortableGPUZ_ICO.TabStop = False
        '
        'Chk_PortableWindowsRepair_ICO
        '
        Me.Chk_PortableWindowsRepair_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableWindowsRepair_ICO.Image = My.Resources.Resources.windowsrepair_png_32x32
        resources.ApplyResources(Me.Chk_PortableWindowsRepair_ICO, "Chk_PortableWindowsRepair_ICO")
        Me.Chk_PortableWindowsRepair_ICO.Name = "Chk_PortableWindowsRepair_ICO"
        Me.Chk_PortableWindowsRepair_ICO.TabStop = False
        '
        'Chk_PortableDesktopOKx64_ICO
        '
        Me.Chk_PortableDesktopOKx64_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDesktopOKx64_ICO.Image = My.Resources.Resources.DesktopOK
        resources.ApplyResources(Me.Chk_PortableDesktopOKx64_ICO, "Chk_PortableDesktopOKx64_ICO")
        Me.Chk_PortableDesktopOKx64_ICO.Name = "Chk_PortableDesktopOKx64_ICO"
        Me.Chk_PortableDesktopOKx64_ICO.TabStop = False
        '
        'Chk_PortableWindowsUpdateMiniTool_ICO
        '
        Me.Chk_PortableWindowsUpdateMiniTool_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableWindowsUpdateMiniTool_ICO.Image = My.Resources.Resources.WindowsUpdateMiniTool
        resources.ApplyResources(Me.Chk_PortableWindowsUpdateMiniTool_ICO, "Chk_PortableWindowsUpdateMiniTool_ICO")
        Me.Chk_PortableWindowsUpdateMiniTool_ICO.Name = "Chk_PortableWindowsUpdateMiniTool_ICO"
        Me.Chk_PortableWindowsUpdateMiniTool_ICO.TabStop = False
        '
        'Chk_PortableGeekUninstaller_ICO
        '
        Me.Chk_PortableGeekUninstaller_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableGeekUninstaller_ICO.Image = My.Resources.Resources.GeekUninstaller
        resources.ApplyResources(Me.Chk_PortableGeekUninstaller_ICO, "Chk_PortableGeekUninstaller_ICO")
        Me.Chk_PortableGeekUninstaller_ICO.Name = "Chk_PortableGeekUninstaller_ICO"
        Me.Chk_PortableGeekUninstaller_ICO.TabStop = False
        '
        'Chk_PortableWSUSOfflineUpdates_ICO
        '
        Me.Chk_PortableWSUSOfflineUpdates_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableWSUSOfflineUpdates_ICO.Image = My.Resources.Resources.WSUSOfflineUpdates
        resources.ApplyResources(Me.Chk_PortableWSUSOfflineUpdates_ICO, "Chk_PortableWSUSOfflineUpdates_ICO")
        Me.Chk_PortableWSUSOfflineUpdates_ICO.Name = "Chk_PortableWSUSOfflineUpdates_ICO"
        Me.Chk_PortableWSUSOfflineUpdates_ICO.TabStop = False
        '
        'Chk_PortableDDU_ICO
        '
        Me.Chk_PortableDDU_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDDU_ICO.Image = My.Resources.Resources.DDU
        resources.ApplyResources(Me.Chk_PortableDDU_ICO, "Chk_PortableDDU_ICO")
        Me.Chk_PortableDDU_ICO.Name = "Chk_PortableDDU_ICO"
        Me.Chk_PortableDDU_ICO.TabStop = False
        '
        'Chk_PortableDShutdown_ICO
        '
        Me.Chk_PortableDShutdown_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDShutdown_ICO.Image = My.Resources.Resources.Dshutdown
        resources.ApplyResources(Me.Chk_PortableDShutdown_ICO, "Chk_PortableDShutdown_ICO")
        Me.Chk_PortableDShutdown_ICO.Name = "Chk_PortableDShutdown_ICO"
        Me.Chk_PortableDShutdown_ICO.TabStop = False
        '
        'Chk_PortableDOSBox_ICO
        '
        Me.Chk_PortableDOSBox_ICO.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_PortableDOSBox_ICO.Image = My.Resources.Resources.DOSBox_icon
        resources.ApplyResources(Me.Chk_PortableDOSBox_ICO, "Chk_PortableDOSBox_ICO")
        Me.Chk_PortableDOSBox_ICO.Name = "Chk_PortableDOSBox_ICO"
        Me.Chk_PortableDOSBox_ICO.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'FlowLayoutPanel_AppsMain
        '
        resources.ApplyResources(Me.FlowLayoutPanel_AppsMain, "FlowLayoutPanel_AppsMain")
        Me.FlowLayoutPanel_AppsMain.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel_AppsMain.Controls.Add(Me.Panel_MainSoftwareHeader)
        Me.FlowLayoutPanel_AppsMain.Controls.Add(Me.Panel_MainApps)
        Me.FlowLayoutPanel_AppsMain.Controls.Add(Me.Panel_PortableSoftwareHeader)
        Me.FlowLayoutPanel_AppsMain.Controls.Add(Me.Panel_PortableApps)
        Me.FlowLayoutPanel_AppsMain.Name = "FlowLayoutPanel_AppsMain"
        '
        'Panel_Main
        '
        resources.ApplyResources(Me.Panel_Main, "Panel_Main")
        Me.Panel_Main.BackColor = System.Drawing.Color.White
        Me.Panel_Main.Controls.Add(Me.Panel_Main_Options)
        Me.Panel_Main.Controls.Add(Me.Panel_Main_About)
        Me.Panel_Main.Controls.Add(Me.Panel_Main_Website)
        Me.Panel_Main.Controls.Add(Me.Panel_Main_UpdateStatus)
        Me.Panel_Main.Controls.Add(Me.Panel_Main_Uninstaller)
        Me.Panel_Main.Controls.Add(Me.Panel_Main_Scheduler)
        Me.Panel_Main.Name = "Panel_Main"
        '
        'Panel_Main_Options
        '
        Me.Panel_Main_Options.BackColor = System.Drawing.Color.White
        Me.Panel_Main_Options.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel_Main_Options.Controls.Add(Me.FlowLayoutPanel3)
        resources.ApplyResources(Me.Panel_Main_Options, "Panel_Main_Options")
        Me.Panel_Main_Options.Name = "Panel_Main_Options"
        '
        'FlowLayoutPanel2
        '
        resources.ApplyResources(Me.FlowLayoutPanel2, "FlowLayoutPanel2")
        Me.FlowLayoutPanel2.Controls.Add(Me.CheckBox6)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_AutoStartUpdateOnOpen)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_AutoCloseAppsBeforeUpdate)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_DisableAutoUpdatingAllApps)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_CreateRestorePoint)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_DisableSilentInstallOfApps)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_DisableRallaTixSelfUpdater)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_EnableRallaTixBetas)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_Install32BitWhenAvailable)
        Me.FlowLayoutPanel2.Controls.Add(Me.CheckBox1)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_DisableLogFile)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_AppendComputerNameToLog)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_EnableVerboseLogging)
        Me.FlowLayoutPanel2.Controls.Add(Me.Chk_Options_LogSaveFolder)
        Me.FlowLayoutPanel2.Controls.Add(Me.CheckBox4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label_Options_Language)
        Me.FlowLayoutPanel2.Controls.Add(Me.ComboBox_Options_Language)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.FlatAppearance.BorderSize = 0
        Me.CheckBox6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox6.Image = My.Resources.Resources.techsupport
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Chk_Options_AutoCloseAppsBeforeUpdate
        '
        resources.ApplyResources(Me.Chk_Options_AutoCloseAppsBeforeUpdate, "Chk_Options_AutoCloseAppsBeforeUpdate")
        Me.Chk_Options_AutoCloseAppsBeforeUpdate.Name = "Chk_Options_AutoCloseAppsBeforeUpdate"
        Me.Chk_Options_AutoCloseAppsBeforeUpdate.UseVisualStyleBackColor = True
        '
        'Chk_Options_CreateRestorePoint
        '
        resources.ApplyResources(Me.Chk_Options_CreateRestorePoint, "Chk_Options_CreateRestorePoint")
        Me.Chk_Options_CreateRestorePoint.Name = "Chk_Options_CreateRestorePoint"
        Me.Chk_Options_CreateRestorePoint.UseVisualStyleBackColor = True
        '
        'Chk_Options_DisableSilentInstallOfApps
        '
        resources.ApplyResources(Me.Chk_Options_DisableSilentInstallOfApps, "Chk_Options_DisableSilentInstallOfApps")
        Me.FlowLayoutPanel2.SetFlowBreak(Me.Chk_Options_DisableSilentInstallOfApps, True)
        Me.Chk_Options_DisableSilentInstallOfApps.Name = "Chk_Options_DisableSilentInstallOfApps"
        Me.Chk_Options_DisableSilentInstallOfApps.UseVisualStyleBackColor = True
        '
        'Chk_Options_DisableRallaTixSelfUpdater
        '
        resources.ApplyResources(Me.Chk_Options_DisableRallaTixSelfUpdater, "Chk_Options_DisableRallaTixSelfUpdater")
        Me.Chk_Options_DisableRallaTixSelfUpdater.Name = "Chk_Options_DisableRallaTixSelfUpdater"
        Me.Chk_Options_DisableRallaTixSelfUpdater.UseVisualStyleBackColor = True
        '
        'Chk_Options_EnableRallaTixBetas
        '
        resources.ApplyResources(Me.Chk_Options_EnableRallaTixBetas, "Chk_Options_EnableRallaTixBetas")
        Me.FlowLayoutPanel2.SetFlowBreak(Me.Chk_Options_EnableRallaTixBetas, True)
        Me.Chk_Options_EnableRallaTixBetas.Name = "Chk_Options_EnableRallaTixBetas"
        Me.Chk_Options_EnableRallaTixBetas.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.FlatAppearance.BorderSize = 0
        Me.CheckBox1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox1.Image = My.Resources.Resources.logfilenew
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Chk_Options_DisableLogFile
        '
        resources.ApplyResources(Me.Chk_Options_DisableLogFile, "Chk_Options_DisableLogFile")
        Me.Chk_Options_DisableLogFile.Name = "Chk_Options_DisableLogFile"
        Me.Chk_Options_DisableLogFile.UseVisualStyleBackColor = True
        '
        'Chk_Options_AppendComputerNameToLog
        '
        resources.ApplyResources(Me.Chk_Options_AppendComputerNameToLog, "Chk_Options_AppendComputerNameToLog")
        Me.Chk_Options_AppendComputerNameToLog.Name = "Chk_Options_AppendComputerNameToLog"
        Me.Chk_Options_AppendComputerNameToLog.Tag = "ExportEnabled"
        Me.Chk_Options_AppendComputerNameToLog.UseVisualStyleBackColor = True
        '
        'Chk_Options_EnableVerboseLogging
        '
        resources.ApplyResources(Me.Chk_Options_EnableVerboseLogging, "Chk_Options_EnableVerboseLogging")
        Me.Chk_Options_EnableVerboseLogging.Name = "Chk_Options_EnableVerboseLogging"
        Me.Chk_Options_EnableVerboseLogging.Tag = "ExportEnabled"
        Me.Chk_Options_EnableVerboseLogging.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.FlatAppearance.BorderSize = 0
        Me.CheckBox4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox4.Image = My.Resources.Resources.worldglobenew
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label_Options_Language
        '
        Me.Label_Options_Language.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Options_Language.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_Options_Language, "Label_Options_Language")
        Me.Label_Options_Language.Name = "Label_Options_Language"
        '
        'ComboBox_Options_Language
        '
        Me.ComboBox_Options_Language.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox_Options_Language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_Options_Language, "ComboBox_Options_Language")
        Me.ComboBox_Options_Language.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Options_Language.FormattingEnabled = True
        Me.ComboBox_Options_Language.Items.AddRange(New Object() {resources.GetString("ComboBox_Options_Language.Items"), resources.GetString("ComboBox_Options_Language.Items1"), resources.GetString("ComboBox_Options_Language.Items2"), resources.GetString("ComboBox_Options_Language.Items3"), resources.GetString("ComboBox_Options_Language.Items4"), resources.GetString("ComboBox_Options_Language.Items5")})
        Me.ComboBox_Options_Language.Name = "ComboBox_Options_Language"
        '
        'FlowLayoutPanel3
        '
        resources.ApplyResources(Me.FlowLayoutPanel3, "FlowLayoutPanel3")
        Me.FlowLayoutPanel3.Controls.Add(Me.CheckBox3)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_DownloadOnlyMode)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_ITCacheMode)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_DontDeleteAppInstallers)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_DownloadPathChange)
        Me.FlowLayoutPanel3.Controls.Add(Me.CheckBox2)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_UpdatedAppColor)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_OutdatedAppColor)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_AppPanelBackcolor)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_CreateDesktopShortcut)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_DeleteDesktopShortcuts)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_DisableAutoCollapsingOfGroups)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_MinimizeWhenPerformingUpdates)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_MinimizeToTrayWhenMinimized)
        Me.FlowLayoutPanel3.Controls.Add(Me.Chk_Options_MinimizeToTrayWhenClosed)
        Me.FlowLayoutPanel3.Controls.Add(Me.CheckBox5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Btn_Options_Export)
        Me.FlowLayoutPanel3.Controls.Add(Me.Button_Options_Switches)
        Me.FlowLayoutPanel3.Controls.Add(Me.Btn_Options_ResetAll)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.FlatAppearance.BorderSize = 0
        Me.CheckBox3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox3.Image = My.Resources.Resources.downloadiconoptionsnew1
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Chk_Options_DownloadOnlyMode
        '
        resources.ApplyResources(Me.Chk_Options_DownloadOnlyMode, "Chk_Options_DownloadOnlyMode")
        Me.FlowLayoutPanel3.SetFlowBreak(Me.Chk_Options_DownloadOnlyMode, True)
        Me.Chk_Options_DownloadOnlyMode.Name = "Chk_Options_DownloadOnlyMode"
        Me.Chk_Options_DownloadOnlyMode.UseVisualStyleBackColor = True
        '
        'Chk_Options_ITCacheMode
        '
        resources.ApplyResources(Me.Chk_Options_ITCacheMode, "Chk_Options_ITCacheMode")
        Me.Chk_Options_ITCacheMode.Name = "Chk_Options_ITCacheMode"
        Me.Chk_Options_ITCacheMode.UseVisualStyleBackColor = True
        '
        'Chk_Options_DontDeleteAppInstallers
        '
        resources.ApplyResources(Me.Chk_Options_DontDeleteAppInstallers, "Chk_Options_DontDeleteAppInstallers")
        Me.Chk_Options_DontDeleteAppInstallers.Name = "Chk_Options_DontDeleteAppInstallers"
        Me.Chk_Options_DontDeleteAppInstallers.UseVisualStyleBackColor = True
        '
        'Chk_Options_DownloadPathChange
        '
        resources.ApplyResources(Me.Chk_Options_DownloadPathChange, "Chk_Options_DownloadPathChange")
        Me.Chk_Options_DownloadPathChange.AutoEllipsis = True
        Me.Chk_Options_DownloadPathChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Options_DownloadPathChange.FlatAppearance.BorderSize = 0
        Me.Chk_Options_DownloadPathChange.Image = My.Resources.Resources.folderdialognew_24x
        Me.Chk_Options_DownloadPathChange.Name = "Chk_Options_DownloadPathChange"
        Me.Chk_Options_DownloadPathChange.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackColor = System.Drawing.Color.White
        Me.CheckBox2.FlatAppearance.BorderSize = 0
        Me.CheckBox2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox2.Image = My.Resources.Resources.visualoptionsnew2
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Chk_Options_CreateDesktopShortcut
        '
        resources.ApplyResources(Me.Chk_Options_CreateDesktopShortcut, "Chk_Options_CreateDesktopShortcut")
        Me.Chk_Options_CreateDesktopShortcut.Name = "Chk_Options_CreateDesktopShortcut"
        Me.Chk_Options_CreateDesktopShortcut.UseVisualStyleBackColor = True
        '
        'Chk_Options_DeleteDesktopShortcuts
        '
        resources.ApplyResources(Me.Chk_Options_DeleteDesktopShortcuts, "Chk_Options_DeleteDesktopShortcuts")
        Me.Chk_Options_DeleteDesktopShortcuts.Name = "Chk_Options_DeleteDesktopShortcuts"
        Me.Chk_Options_DeleteDesktopShortcuts.UseVisualStyleBackColor = True
        '
        'Chk_Options_DisableAutoCollapsingOfGroups
        '
        Me.Chk_Options_DisableAutoCollapsingOfGroups.AutoEllipsis = True
        resources.ApplyResources(Me.Chk_Options_DisableAutoCollapsingOfGroups, "Chk_Options_DisableAutoCollapsingOfGroups")
        Me.Chk_Options_DisableAutoCollapsingOfGroups.Name = "Chk_Options_DisableAutoCollapsingOfGroups"
        Me.Chk_Options_DisableAutoCollapsingOfGroups.UseVisualStyleBackColor = True
        '
        'Chk_Options_MinimizeWhenPerformingUpdates
        '
        resources.ApplyResources(Me.Chk_Options_MinimizeWhenPerformingUpdates, "Chk_Options_MinimizeWhenPerformingUpdates")
        Me.Chk_Options_MinimizeWhenPerformingUpdates.Name = "Chk_Options_MinimizeWhenPerformingUpdates"
        Me.Chk_Options_MinimizeWhenPerformingUpdates.UseVisualStyleBackColor = True
        '
        'Chk_Options_MinimizeToTrayWhenMinimized
        '
        resources.ApplyResources(Me.Chk_Options_MinimizeToTrayWhenMinimized, "Chk_Options_MinimizeToTrayWhenMinimized")
        Me.Chk_Options_MinimizeToTrayWhenMinimized.Name = "Chk_Options_MinimizeToTrayWhenMinimized"
        Me.Chk_Options_MinimizeToTrayWhenMinimized.UseVisualStyleBackColor = True
        '
        'Chk_Options_MinimizeToTrayWhenClosed
        '
        resources.ApplyResources(Me.Chk_Options_MinimizeToTrayWhenClosed, "Chk_Options_MinimizeToTrayWhenClosed")
        Me.Chk_Options_MinimizeToTrayWhenClosed.Name = "Chk_Options_MinimizeToTrayWhenClosed"
        Me.Chk_Options_MinimizeToTrayWhenClosed.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.FlatAppearance.BorderSize = 0
        Me.CheckBox5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CheckBox5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CheckBox5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox5.Image = My.Resources.Resources.ExportOptions_32
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button_Options_Switches
        '
        resources.ApplyResources(Me.Button_Options_Switches, "Button_Options_Switches")
        Me.Button_Options_Switches.Name = "Button_Options_Switches"
        Me.Button_Options_Switches.UseVisualStyleBackColor = True
        '
        'Btn_Options_ResetAll
        '
        resources.ApplyResources(Me.Btn_Options_ResetAll, "Btn_Options_ResetAll")
        Me.Btn_Options_ResetAll.Name = "Btn_Options_ResetAll"
        Me.Btn_Options_ResetAll.UseVisualStyleBackColor = True
        '
        'Panel_Main_About
        '
        Me.Panel_Main_About.BackColor = System.Drawing.Color.White
        Me.Panel_Main_About.Controls.Add(Me.GroupBox_Version)
        Me.Panel_Main_About.Controls.Add(Me.GroupBox_LogFile)
        Me.Panel_Main_About.Controls.Add(Me.GroupBox_TechSupport)
        Me.Panel_Main_About.Controls.Add(Me.GroupBox_Contributors)
        Me.Panel_Main_About.Controls.Add(Me.GroupBox_CopyRight)
        resources.ApplyResources(Me.Panel_Main_About, "Panel_Main_About")
        Me.Panel_Main_About.Name = "Panel_Main_About"
        '
        'GroupBox_Version
        '
        resources.ApplyResources(Me.GroupBox_Version, "GroupBox_Version")
        Me.GroupBox_Version.Controls.Add(Me.Label_ReleaseNotes)
        Me.GroupBox_Version.Controls.Add(Me.PictureBox_VersionInfo)
        Me.GroupBox_Version.Controls.Add(Me.Label_VersionInfo)
        Me.GroupBox_Version.Name = "GroupBox_Version"
        Me.GroupBox_Version.TabStop = False
        '
        'Label_ReleaseNotes
        '
        resources.ApplyResources(Me.Label_ReleaseNotes, "Label_ReleaseNotes")
        Me.Label_ReleaseNotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_ReleaseNotes.Name = "Label_ReleaseNotes"
        '
        'PictureBox_VersionInfo
        '
        Me.PictureBox_VersionInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_VersionInfo.Image = My.Resources.Resources.versionhistorynew1
        resources.ApplyResources(Me.PictureBox_VersionInfo, "PictureBox_VersionInfo")
        Me.PictureBox_VersionInfo.Name = "PictureBox_VersionInfo"
        Me.PictureBox_VersionInfo.TabStop = False
        '
        'Label_VersionInfo
        '
        resources.ApplyResources(Me.Label_VersionInfo, "Label_VersionInfo")
        Me.Label_VersionInfo.ForeColor = System.Drawing.Color.Black
        Me.Label_VersionInfo.Name = "Label_VersionInfo"
        '
        'GroupBox_LogFile
        '
        resources.ApplyResources(Me.GroupBox_LogFile, "GroupBox_LogFile")
        Me.GroupBox_LogFile.Controls.Add(Me.Label_LogFile)
        Me.GroupBox_LogFile.Controls.Add(Me.PictureBox_LogFile)
        Me.GroupBox_LogFile.Name = "GroupBox_LogFile"
        Me.GroupBox_LogFile.TabStop = False
        '
        'Label_LogFile
        '
        resources.ApplyResources(Me.Label_LogFile, "Label_LogFile")
        Me.Label_LogFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_LogFile.Name = "Label_LogFile"
        '
        'PictureBox_LogFile
        '
        Me.PictureBox_LogFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_LogFile.Image = My.Resources.Resources.logfilenew
        resources.ApplyResources(Me.PictureBox_LogFile, "PictureBox_LogFile")
        Me.PictureBox_LogFile.Name = "PictureBox_LogFile"
        Me.PictureBox_LogFile.TabStop = False
        '
        'GroupBox_TechSupport
        '
        resources.ApplyResources(Me.GroupBox_TechSupport, "GroupBox_TechSupport")
        Me.GroupBox_TechSupport.Controls.Add(Me.PictureBox_TechSupport)
        Me.GroupBox_TechSupport.Controls.Add(Me.PictureBox1)
        Me.GroupBox_TechSupport.Controls.Add(Me.Label_TechSupport)
        Me.GroupBox_TechSupport.Name = "GroupBox_TechSupport"
        Me.GroupBox_TechSupport.TabStop = False
        '
        'Label_TechSupport
        '
        resources.ApplyResources(Me.Label_TechSupport, "Label_TechSupport")
        Me.Label_TechSupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_TechSupport.Name = "Label_TechSupport"
        '
        'GroupBox_Contributors
        '
        resources.ApplyResources(Me.GroupBox_Contributors, "GroupBox_Contributors")
        Me.GroupBox_Contributors.Controls.Add(Me.Label1)
        Me.GroupBox_Contributors.Controls.Add(Me.Label_Contributers)
        Me.GroupBox_Contributors.Name = "GroupBox_Contributors"
        Me.GroupBox_Contributors.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label_Contributers
        '
        resources.ApplyResources(Me.Label_Contributers, "Label_Contributers")
        Me.Label_Contributers.Name = "Label_Contributers"
        '
        'GroupBox_CopyRight
        '
        resources.ApplyResources(Me.GroupBox_CopyRight, "GroupBox_CopyRight")
        Me.GroupBox_CopyRight.Controls.Add(Me.Label_Copyright)
        Me.GroupBox_CopyRight.Name = "GroupBox_CopyRight"
        Me.GroupBox_CopyRight.TabStop = False
        '
        'Label_Copyright
        '
        resources.ApplyResources(Me.Label_Copyright, "Label_Copyright")
        Me.Label_Copyright.Name = "Label_Copyright"
    End Sub

End Class
