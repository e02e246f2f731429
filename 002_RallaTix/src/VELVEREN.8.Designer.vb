Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.Panel_Main_Website.BackColor = System.Drawing.Color.White
        Me.Panel_Main_Website.Controls.Add(Me.WebBrowser_RallaTix)
        resources.ApplyResources(Me.Panel_Main_Website, "Panel_Main_Website")
        Me.Panel_Main_Website.Name = "Panel_Main_Website"
        '
        'WebBrowser_RallaTix
        '
        resources.ApplyResources(Me.WebBrowser_RallaTix, "WebBrowser_RallaTix")
        Me.WebBrowser_RallaTix.Name = "WebBrowser_RallaTix"
        '
        'Panel_Main_UpdateStatus
        '
        Me.Panel_Main_UpdateStatus.BackColor = System.Drawing.Color.White
        Me.Panel_Main_UpdateStatus.Controls.Add(Me.RTB)
        resources.ApplyResources(Me.Panel_Main_UpdateStatus, "Panel_Main_UpdateStatus")
        Me.Panel_Main_UpdateStatus.Name = "Panel_Main_UpdateStatus"
        '
        'RTB
        '
        Me.RTB.BackColor = System.Drawing.Color.White
        Me.RTB.ContextMenuStrip = Me.RTBRightClick
        resources.ApplyResources(Me.RTB, "RTB")
        Me.RTB.Name = "RTB"
        Me.RTB.ReadOnly = True
        '
        'Panel_Main_Uninstaller
        '
        Me.Panel_Main_Uninstaller.BackColor = System.Drawing.Color.White
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Label_Uninstaller_ShowUpdates)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.ListView_Uninstall)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Label_Uninstaller_Export)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_Uninstall)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Label_Uninstaller_Delete)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_Search)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.LblRefresh)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_Refresh)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Label_Uninstaller_Search)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_Delete)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Label_Uninstaller_Uninstall)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_Export)
        Me.Panel_Main_Uninstaller.Controls.Add(Me.Button_Uninstaller_ShowUpdates)
        resources.ApplyResources(Me.Panel_Main_Uninstaller, "Panel_Main_Uninstaller")
        Me.Panel_Main_Uninstaller.Name = "Panel_Main_Uninstaller"
        '
        'ListView_Uninstall
        '
        resources.ApplyResources(Me.ListView_Uninstall, "ListView_Uninstall")
        Me.ListView_Uninstall.HideSelection = False
        Me.ListView_Uninstall.Name = "ListView_Uninstall"
        Me.ListView_Uninstall.UseCompatibleStateImageBehavior = False
        '
        'Panel_Main_Scheduler
        '
        Me.Panel_Main_Scheduler.BackColor = System.Drawing.Color.White
        Me.Panel_Main_Scheduler.Controls.Add(Me.Button_SaveSuggestedSchedule)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_Frequency)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_RunASAP)
        Me.Panel_Main_Scheduler.Controls.Add(Me.Button_Scheduler_SaveCustom)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_LoggedIn)
        Me.Panel_Main_Scheduler.Controls.Add(Me.Button_Scheduler_Clear)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_Visibility)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_Summary)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_AMPM)
        Me.Panel_Main_Scheduler.Controls.Add(Me.Button_Scheduler_Delete)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_Enabled)
        Me.Panel_Main_Scheduler.Controls.Add(Me.GroupBox_Scheduler_HourToRun)
        resources.ApplyResources(Me.Panel_Main_Scheduler, "Panel_Main_Scheduler")
        Me.Panel_Main_Scheduler.Name = "Panel_Main_Scheduler"
        '
        'PictureBox38
        '
        resources.ApplyResources(Me.PictureBox38, "PictureBox38")
        Me.PictureBox38.BackColor = System.Drawing.Color.White
        Me.PictureBox38.Image = Global.RallaTix.My.Resources.Resources.RefreshAppsNew
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.TabStop = False
        '
        'PictureBox_about
        '
        Me.PictureBox_about.Image = Global.RallaTix.My.Resources.Resources.if_info_information_user_about_191724
        resources.ApplyResources(Me.PictureBox_about, "PictureBox_about")
        Me.PictureBox_about.Name = "PictureBox_about"
        Me.PictureBox_about.TabStop = False
        '
        'PictureBox_scheduler
        '
        resources.ApplyResources(Me.PictureBox_scheduler, "PictureBox_scheduler")
        Me.PictureBox_scheduler.Name = "PictureBox_scheduler"
        Me.PictureBox_scheduler.TabStop = False
        '
        'PictureBox_Uninstaller
        '
        resources.ApplyResources(Me.PictureBox_Uninstaller, "PictureBox_Uninstaller")
        Me.PictureBox_Uninstaller.Name = "PictureBox_Uninstaller"
        Me.PictureBox_Uninstaller.TabStop = False
        '
        'PictureBox_Apps
        '
        Me.PictureBox_Apps.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        resources.ApplyResources(Me.PictureBox_Apps, "PictureBox_Apps")
        Me.PictureBox_Apps.Name = "PictureBox_Apps"
        Me.PictureBox_Apps.TabStop = False
        '
        'PictureBox_Options
        '
        resources.ApplyResources(Me.PictureBox_Options, "PictureBox_Options")
        Me.PictureBox_Options.Name = "PictureBox_Options"
        Me.PictureBox_Options.TabStop = False
        '
        'UpdateBtnImage
        '
        resources.ApplyResources(Me.UpdateBtnImage, "UpdateBtnImage")
        Me.UpdateBtnImage.BackColor = System.Drawing.Color.White
        Me.UpdateBtnImage.Image = Global.RallaTix.My.Resources.Resources.Good
        Me.UpdateBtnImage.Name = "UpdateBtnImage"
        Me.UpdateBtnImage.TabStop = False
        '
        'SysTray
        '
        Me.SysTray.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        resources.ApplyResources(Me.SysTray, "SysTray")
        Me.SysTray.ContextMenuStrip = Me.SysTrayMenu
        '
        'TotalUpdates
        '
        Me.TotalUpdates.Interval = 1000
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 0
        Me.ToolTip2.AutoPopDelay = 30000
        Me.ToolTip2.InitialDelay = 0
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 0
        '
        'VELVEREN
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.FlowLayoutPanel_AppsMain)
        Me.Controls.Add(Me.PctBxSearch)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox_about)
        Me.Controls.Add(Me.Label_Scheduler)
        Me.Controls.Add(Me.PictureBox_scheduler)
        Me.Controls.Add(Me.Label_Options)
        Me.Controls.Add(Me.Label_Uninstaller)
        Me.Controls.Add(Me.PictureBox_Uninstaller)
        Me.Controls.Add(Me.Label_Apps)
        Me.Controls.Add(Me.PictureBox_Apps)
        Me.Controls.Add(Me.PictureBox_Options)
        Me.Controls.Add(Me.TxtBxSearchCriteria)
        Me.Controls.Add(Me.UpdateBtnImage)
        Me.Controls.Add(Me.BannerPanel)
        Me.Controls.Add(Me.CHKBTN)
        Me.Controls.Add(Me.updateprogressbar)
        Me.Controls.Add(Me.BtnPerformUpdates)
        Me.Controls.Add(Me.CLOSEBTN)
        Me.KeyPreview = True
        Me.Name = "VELVEREN"
        Me.TransparencyKey = System.Drawing.SystemColors.HotTrack
        Me.GroupBox_Scheduler_LoggedIn.ResumeLayout(False)
        Me.GroupBox_Scheduler_LoggedIn.PerformLayout()
        CType(Me.Chk_PaleMoon_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SABnzbd_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TechSupport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_Uninstall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_Search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_Refresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_Delete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_Export, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button_Uninstaller_ShowUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctBxSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SysTrayMenu.ResumeLayout(False)
        Me.ProgramMenuStrip.ResumeLayout(False)
        Me.GroupBox_Scheduler_RunASAP.ResumeLayout(False)
        Me.GroupBox_Scheduler_RunASAP.PerformLayout()
        Me.GroupBox_Scheduler_Visibility.ResumeLayout(False)
        Me.GroupBox_Scheduler_Visibility.PerformLayout()
        Me.GroupBox_Scheduler_AMPM.ResumeLayout(False)
        Me.GroupBox_Scheduler_AMPM.PerformLayout()
        Me.GroupBox_Scheduler_Enabled.ResumeLayout(False)
        Me.GroupBox_Scheduler_Enabled.PerformLayout()
        Me.GroupBox_Scheduler_HourToRun.ResumeLayout(False)
        Me.GroupBox_Scheduler_HourToRun.PerformLayout()
        Me.GroupBox_Scheduler_Summary.ResumeLayout(False)
        Me.GroupBox_Scheduler_Summary.PerformLayout()
        Me.GroupBox_Scheduler_Frequency.ResumeLayout(False)
        Me.GroupBox_Scheduler_Frequency.PerformLayout()
        Me.RTBRightClick.ResumeLayout(False)
        Me.AppMenuStip.ResumeLayout(False)
        Me.BannerPanel.ResumeLayout(False)
        Me.BannerPanel.PerformLayout()
        CType(Me.PictureBox_Youtube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Twitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Facebook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdatesInstalledIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGOICON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdatesNeededIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_MainSoftwareHeader.ResumeLayout(False)
        Me.Panel_MainSoftwareHeader.PerformLayout()
        CType(Me.PctBxMainApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctBxExpandMainApps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_MainApps.ResumeLayout(False)
        Me.Panel_MainApps.PerformLayout()
        CType(Me.Chk_GOGGalaxy_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_NvidiaPhysX_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GoogleEarth_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Uplay_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_EAApp_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_BitdefenderAR_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ImageGlass_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MyPhoneExplorer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Steam_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_360TotalSecurity_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SonyPC_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AvastAntivirus_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SamsungKies_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WorldWideTelescope_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SUPERAntiSpyware_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AVG_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Blender_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_FastStoneImageViewer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Spybot_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_RogueKiller_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Windscribe_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GlassWire_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Zoner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_IObitMalwareFighter_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Gimp_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Malwarebytes_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Redist2022x86_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_KeePass_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VNCViewer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Paint_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Atom_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Inkscape_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VNCServer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_LibreCAD_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VisualStudioCode_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_IrFanView_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AnyDesk_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GoogleDrive_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Dropbox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Redist2022x64_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_eMule_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DavMail_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SpeedCrunch_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VMwareHC_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Discord_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Icloud_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GitHubDesktop_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VirtualBox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_mRemoteNG_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Freeplane_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_eMClient_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_TeamViewer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Nextcloud_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Brackets_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Wireshark_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ResilioSync_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_QBTorrent_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OwnCloud_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WinSCP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PDFViewer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CMake_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_WinDirStat_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OBSStudio_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_TortoiseSVN_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WhatsApp_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHk_SanBoxie_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DriverEasy_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Frhed_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Codeblocks_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Gpg4win_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_RStudio_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Git_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CoreFTP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Putty_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_NotePad_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MusicBrainzPicard_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Viber_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_NoteTabLight_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Zotero_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_EditPadLite_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Thunderbird_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PDFXChangeEditor_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_XMediaRecode_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_FileZilla_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AdobeReader_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Telegram_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Mumble_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_XnView_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_TeamSpeak_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Pidgin_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CDBurnerXP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PNotes_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHk_MSSkype_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_XnViewMP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OpenShot_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Etcher_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Winrar_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MKVToolNix_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ExactAudioCopy_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SumatraPDF_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ShareX_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_LMMS_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DriverBooster_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PDFSamBasic_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Imgburn_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SMPlayer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_FreeStudio_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WPSOffice_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Calibre_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HandBrake_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_FreemakeVideoConverter_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DiskCheckup_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PDFedit_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HWiNFO32_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OpenOffice_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Evernote_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WinaeroTweaker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_LibreOffice_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HWiNFO64_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_FoxitReader_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AdvancedUninstallerPRO_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CrystalDiskMark_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CPUIDHWMonitor_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Unlocker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PeaZip_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CrystalDiskInfo_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MSIAfterburner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WhoCrashed_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CPUZ_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WindowsRepair_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Brave_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WinMerge_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PicPick_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Bandizip_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WinUAE_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WiseCare365_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Everything_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_BleachBit_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WiseRegistryCleaner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PrivacyEraser_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_StereoscopicPlayer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WiseFolderHider_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AuslogicsDiskDefrag_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_7Zip_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WiseProgramUninstall_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WiseDiskCleaner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AIMP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PrivaZer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SFXMaker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SimpleSystemTweaker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SoftOrganizer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Waterfox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_VLCPlayer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SubtitleEdit_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ProcessHacker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SyncBackFree_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_TeraCopy_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AmazonMusic_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_TreeSizeFree_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GoogleChrome_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_WinAMP_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_UltraDefrag_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ProcessLasso_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_UltraSearch_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Unchecky_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_ProtonVPN_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Vivaldi_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Maxthon_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Eraser_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Audacity_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PureSync_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PotPlayer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_RegOrganizer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MozillaFirefox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_RegistryLife_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Revo_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Foobar2000_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MusicBee_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Fiddler_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_8GadgetPack_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GOMPlayer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AdobeAir_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MP3Tag_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Opera_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Java8x64_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MozillaFirefoxESR_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_GlaryUtilities_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_iTunes_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SmartDefrag_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_IObitUninstaller_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MediaInfo_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_SUMo_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Greenshot_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_LogitechSetPoint_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AdvancedIPScanner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MultiCommander_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Java8x86_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_NVDAScreenReader_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_jetAudioBasic_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OpenVPN_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MediaMonkey_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HashTab_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_Klite_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_MPC_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DoNotSpy10_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHk_CCleaner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_OpenShell_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HostsMan_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AdvancedSystemCare_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CamStudio_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_CopyHandler_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_HotspotShield_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_BOINC_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AutoRunOrganizer_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_autohotkey_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_AngryIPScanner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_PortableSoftwareHeader.ResumeLayout(False)
        Me.Panel_PortableSoftwareHeader.PerformLayout()
        CType(Me.PctBxPorableApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctBxExpandPortableApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PctBxPortableApps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_PortableApps.ResumeLayout(False)
        Me.Panel_PortableApps.PerformLayout()
        CType(Me.Chk_PortableBitdefenderUSB_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableAeroAdmin_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableAnyDeskPortable_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableOOShutUp_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableAdwCleaner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableRecuva_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableRKill_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableASSSDBenchmark_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableRogueKillerx86_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableRogueKillerx64_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableCCleaner_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableRufus_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableKasperskyTDSSKiller_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableSpeccy_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableComboFix_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableSpeedyFox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableSubtitleWorkshop_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDefraggler_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableSysinternalsSuite_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableInSpectre_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableTorBrowser_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDesktopOK_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableUltimateWindowsTweaker_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableGPUZ_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableWindowsRepair_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDesktopOKx64_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableWindowsUpdateMiniTool_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableGeekUninstaller_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableWSUSOfflineUpdates_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDDU_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDShutdown_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_PortableDOSBox_ICO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel_AppsMain.ResumeLayout(False)
        Me.FlowLayoutPanel_AppsMain.PerformLayout()
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main_Options.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.Panel_Main_About.ResumeLayout(False)
        Me.GroupBox_Version.ResumeLayout(False)
        Me.GroupBox_Version.PerformLayout()
        CType(Me.PictureBox_VersionInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_LogFile.ResumeLayout(False)
        Me.GroupBox_LogFile.PerformLayout()
        CType(Me.PictureBox_LogFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_TechSupport.ResumeLayout(False)
        Me.GroupBox_TechSupport.PerformLayout()
        Me.GroupBox_Contributors.ResumeLayout(False)
        Me.GroupBox_Contributors.PerformLayout()
        Me.GroupBox_CopyRight.ResumeLayout(False)
        Me.GroupBox_CopyRight.PerformLayout()
        Me.Panel_Main_Website.ResumeLayout(False)
        Me.Panel_Main_UpdateStatus.ResumeLayout(False)
        Me.Panel_Main_Uninstaller.ResumeLayout(False)
        Me.Panel_Main_Uninstaller.PerformLayout()
        Me.Panel_Main_Scheduler.ResumeLayout(False)
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_about, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_scheduler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Uninstaller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Apps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Options, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBtnImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
