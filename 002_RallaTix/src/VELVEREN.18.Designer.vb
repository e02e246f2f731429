Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.updater = New System.ComponentModel.BackgroundWorker()
        Me.BTN = New System.Windows.Forms.Button()
        Me.updateprogressbar = New System.Windows.Forms.ProgressBar()
        Me.progressbartimer = New System.Windows.Forms.Timer(Me.components)
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.Winupdate = New System.ComponentModel.BackgroundWorker()
        Me.restorepoint = New System.ComponentModel.BackgroundWorker()
        Me.CLOSEBTN = New System.Windows.Forms.Button()
        Me.winupdateload = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CHKBTN = New System.Windows.Forms.Button()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.SysTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SysTrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SysTrayMenuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AutoUninstall = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveProgramEntry = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewWindowsUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.FilterByProgramNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.CSV_Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartupMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EnableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.DisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteStatupItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToCSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalUpdates = New System.Windows.Forms.Timer(Me.components)
        Me.About = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.VersionBox = New System.Windows.Forms.GroupBox()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.ScheduleTab = New System.Windows.Forms.TabPage()
        Me.DeleteSchTask = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LblMissedRuns = New System.Windows.Forms.Label()
        Me.LblEnabled = New System.Windows.Forms.Label()
        Me.LblLastRun = New System.Windows.Forms.Label()
        Me.LblNextRun = New System.Windows.Forms.Label()
        Me.BTN_ScheduleRecommended = New System.Windows.Forms.Button()
        Me.BTN_SCHEDULECLEAR = New System.Windows.Forms.Button()
        Me.WindowsUpdateBox = New System.Windows.Forms.GroupBox()
        Me.RB_WinUpdateNo = New System.Windows.Forms.RadioButton()
        Me.RB_WinUpdateYes = New System.Windows.Forms.RadioButton()
        Me.ModeGroupBox = New System.Windows.Forms.GroupBox()
        Me.RB_VisibleMode = New System.Windows.Forms.RadioButton()
        Me.RB_SilentMode = New System.Windows.Forms.RadioButton()
        Me.ScheduleGroup = New System.Windows.Forms.GroupBox()
        Me.RB_1Month = New System.Windows.Forms.RadioButton()
        Me.RB_20Day = New System.Windows.Forms.RadioButton()
        Me.RB_2Week = New System.Windows.Forms.RadioButton()
        Me.RB_2Day = New System.Windows.Forms.RadioButton()
        Me.RB_3Day = New System.Windows.Forms.RadioButton()
        Me.RB_5Day = New System.Windows.Forms.RadioButton()
        Me.RB_1Week = New System.Windows.Forms.RadioButton()
        Me.RB_10Day = New System.Windows.Forms.RadioButton()
        Me.RB_1Day = New System.Windows.Forms.RadioButton()
        Me.BTB_ScheduleSave = New System.Windows.Forms.Button()
        Me.Uninstaller = New System.Windows.Forms.TabPage()
        Me.LblShowUpdates = New System.Windows.Forms.Label()
        Me.LblExport = New System.Windows.Forms.Label()
        Me.LblDelete = New System.Windows.Forms.Label()
        Me.LblRefresh = New System.Windows.Forms.Label()
        Me.LblSearch = New System.Windows.Forms.Label()
        Me.LBL_NormalUninstall = New System.Windows.Forms.Label()
        Me.PicUpdates = New System.Windows.Forms.PictureBox()
        Me.PicExport = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicRefresh = New System.Windows.Forms.PictureBox()
        Me.PIC_Search = New System.Windows.Forms.PictureBox()
        Me.Uninstall = New System.Windows.Forms.PictureBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.UpdateStatusTab = New System.Windows.Forms.TabPage()
        Me.Loading = New System.Windows.Forms.PictureBox()
        Me.RTB = New System.Windows.Forms.RichTextBox()
        Me.RTBRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopySelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Chk_ProcessHacker = New System.Windows.Forms.CheckBox()
        Me.Chk_PureSync = New System.Windows.Forms.CheckBox()
        Me.Chk_HWMonitor = New System.Windows.Forms.CheckBox()
        Me.SelectUtilities = New System.Windows.Forms.Label()
        Me.Chk_WiseRegistryCleaner = New System.Windows.Forms.CheckBox()
        Me.Chk_Revo = New System.Windows.Forms.CheckBox()
        Me.Chk_SimpleSystemTweaker = New System.Windows.Forms.CheckBox()
        Me.Chk_CPUZ = New System.Windows.Forms.CheckBox()
        Me.Chk_WhoCrashed = New System.Windows.Forms.CheckBox()
        Me.SelectMediaTools = New System.Windows.Forms.Label()
        Me.Chk_FreeDownloadManager = New System.Windows.Forms.CheckBox()
        Me.Chk_WindowsRepair = New System.Windows.Forms.CheckBox()
        Me.Chk_FoxitReader = New System.Windows.Forms.CheckBox()
        Me.Chk_DAEMONToolsLite = New System.Windows.Forms.CheckBox()
        Me.Chk_OpenOffice = New System.Windows.Forms.CheckBox()
        Me.Chk_GlaryUtilities = New System.Windows.Forms.CheckBox()
        Me.CHk_CCleaner = New System.Windows.Forms.CheckBox()
        Me.Chk_Launchy = New System.Windows.Forms.CheckBox()
        Me.Chk_CDBurnerXP = New System.Windows.Forms.CheckBox()
        Me.Chk_Evernote = New System.Windows.Forms.CheckBox()
        Me.Chk_LibreOffice = New System.Windows.Forms.CheckBox()
        Me.Chk_FeedDemon = New System.Windows.Forms.CheckBox()
        Me.Chk_PNotes = New System.Windows.Forms.CheckBox()
        Me.Chk_Imgburn = New System.Windows.Forms.CheckBox()
        Me.Chk_PDFedit = New System.Windows.Forms.CheckBox()
        Me.Chk_MagicISOCHK = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OptionsTab = New System.Windows.Forms.TabPage()
        Me.Disableinitialwindowsupdatescan_chk = New System.Windows.Forms.CheckBox()
        Me.DesktopShortcut_Chk = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BTN_Export = New System.Windows.Forms.Button()
        Me.Panel_Skip = New System.Windows.Forms.Panel()
        Me.SkipWinUAE_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipTeraCopy_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipDriverBooster_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPutty_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipownCloud = New System.Windows.Forms.CheckBox()
        Me.skipvuze_chk = New System.Windows.Forms.CheckBox()
        Me.SkipeMule = New System.Windows.Forms.CheckBox()
        Me.SkipGOMPlayer = New System.Windows.Forms.CheckBox()
        Me.SkipJetAudio = New System.Windows.Forms.CheckBox()
        Me.SkipMP3Tag_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAvant_chk = New System.Windows.Forms.CheckBox()
        Me.skipAVGFree_chk = New System.Windows.Forms.CheckBox()
        Me.skipSumatraPDF_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipTeamSPeak_chk = New System.Windows.Forms.CheckBox()
        Me.SkipClassicShell_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMalwarebytesAE_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipUnchecky_chk = New System.Windows.Forms.CheckBox()
        Me.SkipStartupDelayer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAutoHotKey_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSUPERAntiSpyware_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAnyVideoConverter_chk = New System.Windows.Forms.CheckBox()
        Me.SkipJRE8x64_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipJRE8x86_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSteam_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPeaZip = New System.Windows.Forms.CheckBox()
        Me.SkipSonyPC_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSKype_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSMPlayer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSilverlight_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipToroiseSVN_Chk = New System.Windows.Forms.CheckBox()
        Me.Skipzoner_chk = New System.Windows.Forms.CheckBox()
        Me.SkipVirtualBox_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipQuickTime_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSST_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAdobeShockwave_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipTeamViewer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSandBoxie_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSpybot_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSCCM07_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipHOtspotSHield_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipVLCMedia_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipThunderBird_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSamsungKIES_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipItunes_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipUplayer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipJREx64_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipQTorrect_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipJRE_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPotPlayer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPureSync_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipSafari_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipRevo_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAdobeReader_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipYahooMsg_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipRealPlayer_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipProcessHacker_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAdobeFlashPlugin_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipPaintNET_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipOrgin_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAdobeFlashActiveX_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipPnotes_chk = New System.Windows.Forms.CheckBox()
        Me.SkipOpenOffice_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipOpera_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipNoteTab_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPDFEdit_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipNokiaOVI_CHk = New System.Windows.Forms.CheckBox()
        Me.SkipPidgin_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipNokiaPC_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFirefox_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipNotepadplus_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipPicasa_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWireShark_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipKlite_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMagicISO_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMediaInfo_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipLaunchy_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMediaPC_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipLibreOffice_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMSE_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWinRAR_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipµTorrent_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWindowsRepair_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipMalwareBytes_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWinSCP_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWorldWideTelescope_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipWiseRegistry_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWhoCrashed_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipiCloud_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipHWMonitor_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWinDirStat_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipWinAMP_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipAdobeAIR_CHK = New System.Windows.Forms.CheckBox()
        Me.Skip7Zip_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipKeePass_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipIrFanView_chk = New System.Windows.Forms.CheckBox()
        Me.SkipAudacity_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipGlary_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipDAEMON_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipGoogleEarth_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFTPRush_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipCCleaner_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipCPU_Z_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipGIMP_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipIMGBurn_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFreeDM_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipCDBurnerXP_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipChrome_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipCoreFTP_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipDavMail_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipEditPad_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFeedDemon_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFooBar_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipEvernote_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFileZilla_Chk = New System.Windows.Forms.CheckBox()
        Me.SkipFoxit_Chk = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Chk_KeepContent = New System.Windows.Forms.CheckBox()
        Me.DisableSilentInstallCheckbox = New System.Windows.Forms.CheckBox()
        Me.EnableBeta_Chk = New System.Windows.Forms.CheckBox()
        Me.LanguageLabel = New System.Windows.Forms.Label()
        Me.LanguageDropDown = New System.Windows.Forms.ComboBox()
        Me.CHK_KillPrograms = New System.Windows.Forms.CheckBox()
        Me.AutoRunWindowsUpdates = New System.Windows.Forms.CheckBox()
        Me.CHK_Restart = New System.Windows.Forms.CheckBox()
        Me.CHK_Shutdown = New System.Windows.Forms.CheckBox()
        Me.DeleteIconsCheckbox = New System.Windows.Forms.CheckBox()
        Me.DisableLogs_CHK = New System.Windows.Forms.CheckBox()
        Me.SkipLabel = New System.Windows.Forms.Label()
        Me.MinimizeToTrayUpdates_CHK = New System.Windows.Forms.CheckBox()
        Me.MinimizeToTray_CHK = New System.Windows.Forms.CheckBox()
        Me.DisableAutoUpdate_CHK = New System.Windows.Forms.CheckBox()
        Me.RestorePoint_CHK = New System.Windows.Forms.CheckBox()
        Me.Reset_OPT = New System.Windows.Forms.Button()
        Me.SaveLog_CHK = New System.Windows.Forms.CheckBox()
        Me.SeperatorLabel = New System.Windows.Forms.Label()
        Me.BTN_CMDLINE = New System.Windows.Forms.Button()
        Me.LogPathPicture = New System.Windows.Forms.PictureBox()
        Me.Website = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.BannerPanel = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.UpdateIcon = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UpdatesInstalledText = New System.Windows.Forms.Label()
        Me.UpdatesInstalledIcon = New System.Windows.Forms.PictureBox()
        Me.updatelbl = New System.Windows.Forms.Label()
        Me.rallatixlabel = New System.Windows.Forms.Label()
        Me.iplabel = New System.Windows.Forms.Label()
        Me.operatingsystem = New System.Windows.Forms.Label()
        Me.LOGOICON = New System.Windows.Forms.PictureBox()
        Me.complience = New System.Windows.Forms.Label()
        Me.UpdatesNeededIcon = New System.Windows.Forms.PictureBox()
        Me.SoftwareSearch = New System.Windows.Forms.TextBox()
        Me.AppPanel = New System.Windows.Forms.Panel()
        Me.Chk_WinUAE = New System.Windows.Forms.CheckBox()
        Me.Chk_TeraCopy = New System.Windows.Forms.CheckBox()
        Me.Chk_DriverBooster = New System.Windows.Forms.CheckBox()
        Me.Chk_Putty = New System.Windows.Forms.CheckBox()
        Me.Chk_OwnCloud = New System.Windows.Forms.CheckBox()
        Me.Chk_Vuze = New System.Windows.Forms.CheckBox()
        Me.Chk_eMule = New System.Windows.Forms.CheckBox()
        Me.Chk_GOMPlayer = New System.Windows.Forms.CheckBox()
        Me.Chk_jetAudioBasic = New System.Windows.Forms.CheckBox()
        Me.Chk_MP3Tag = New System.Windows.Forms.CheckBox()
        Me.Chk_Avant = New System.Windows.Forms.CheckBox()
        Me.Chk_AVGFree = New System.Windows.Forms.CheckBox()
        Me.Chk_SumatraPDF = New System.Windows.Forms.CheckBox()
        Me.Chk_TeamSpeak = New System.Windows.Forms.CheckBox()
        Me.Chk_ClassicShell = New System.Windows.Forms.CheckBox()
        Me.Chk_MalwareBytesAntiExploit = New System.Windows.Forms.CheckBox()
        Me.Chk_Unchecky = New System.Windows.Forms.CheckBox()
        Me.Chk_StartupDelayer = New System.Windows.Forms.CheckBox()
        Me.Chk_autohotkey = New System.Windows.Forms.CheckBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Chk_AppleiTunes = New System.Windows.Forms.CheckBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Chk_AnyVideoConverter = New System.Windows.Forms.CheckBox()
        Me.Chk_Safari = New System.Windows.Forms.CheckBox()
        Me.Chk_Klite = New System.Windows.Forms.CheckBox()
        Me.Chk_SUPERAntiSpyware = New System.Windows.Forms.CheckBox()
        Me.MultimediaLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Chk_Audacity = New System.Windows.Forms.CheckBox()
        Me.Chk_PeaZip = New System.Windows.Forms.CheckBox()
        Me.Chk_OracleJava8x64 = New System.Windows.Forms.CheckBox()
        Me.Chk_PotPlayer = New System.Windows.Forms.CheckBox()
        Me.Chk_GoogleChrome = New System.Windows.Forms.CheckBox()
        Me.Chk_AppleQuicktime = New System.Windows.Forms.CheckBox()
        Me.Chk_OracleJava8x86 = New System.Windows.Forms.CheckBox()
        Me.Chk_Foobar2000 = New System.Windows.Forms.CheckBox()
        Me.Chk_MozillaFirefox = New System.Windows.Forms.CheckBox()
        Me.Chk_RealPlayer = New System.Windows.Forms.CheckBox()
        Me.Chk_7Zip = New System.Windows.Forms.CheckBox()
        Me.Chk_Zoner = New System.Windows.Forms.CheckBox()
        Me.Chk_Winrar = New System.Windows.Forms.CheckBox()
        Me.Chk_SMPlayer = New System.Windows.Forms.CheckBox()
        Me.Chk_HotspotShield = New System.Windows.Forms.CheckBox()
        Me.Chk_Opera = New System.Windows.Forms.CheckBox()
        Me.Chk_MediaInfo = New System.Windows.Forms.CheckBox()
        Me.SelectBrowsers = New System.Windows.Forms.Label()
        Me.Chk_WinAMP = New System.Windows.Forms.CheckBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Chk_MPC = New System.Windows.Forms.CheckBox()
        Me.Chk_NokiaOVI = New System.Windows.Forms.CheckBox()
        Me.Chk_VLCPlayer = New System.Windows.Forms.CheckBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.SelectMultimedia = New System.Windows.Forms.Label()
        Me.Chk_NokiaPC = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Chk_SamsungKies = New System.Windows.Forms.CheckBox()
        Me.Chk_GoogleEarth = New System.Windows.Forms.CheckBox()
        Me.Chk_SonyPC = New System.Windows.Forms.CheckBox()
        Me.GraphicsLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Chk_Orgin = New System.Windows.Forms.CheckBox()
        Me.SelectPhone = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Chk_Uplay = New System.Windows.Forms.CheckBox()
        Me.Chk_Gimp = New System.Windows.Forms.CheckBox()
        Me.MiscellaneousLabel = New System.Windows.Forms.Label()
        Me.Chk_WorldWideTelescope = New System.Windows.Forms.CheckBox()
        Me.SelectSharing = New System.Windows.Forms.Label()
        Me.SelectMiscellaneous = New System.Windows.Forms.Label()
        Me.Chk_IrFanView = New System.Windows.Forms.CheckBox()
        Me.Chk_Steam = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Chk_Paint = New System.Windows.Forms.CheckBox()
        Me.Chk_Utorrent = New System.Windows.Forms.CheckBox()
        Me.Chk_Picasa = New System.Windows.Forms.CheckBox()
        Me.Chk_WinSCP = New System.Windows.Forms.CheckBox()
        Me.SelectGraphics = New System.Windows.Forms.Label()
        Me.Chk_VirtualBox = New System.Windows.Forms.CheckBox()
        Me.Chk_TeamViewer = New System.Windows.Forms.CheckBox()
        Me.Chk_Wireshark = New System.Windows.Forms.CheckBox()
        Me.Chk_QBTorrent = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Chk_TortoiseSVN = New System.Windows.Forms.CheckBox()
        Me.Chk_Icloud = New System.Windows.Forms.CheckBox()
        Me.chk_WinDirStat = New System.Windows.Forms.CheckBox()
        Me.Chk_SCCM2007Tookit = New System.Windows.Forms.CheckBox()
        Me.CHk_SanBoxie = New System.Windows.Forms.CheckBox()
        Me.Chk_FTPRush = New System.Windows.Forms.CheckBox()
        Me.Chk_FileZilla = New System.Windows.Forms.CheckBox()
        Me.Chk_CoreFTP = New System.Windows.Forms.CheckBox()
        Me.Chk_EditPadLite = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Chk_NotePad = New System.Windows.Forms.CheckBox()
        Me.chk_NoteTabLight = New System.Windows.Forms.CheckBox()
        Me.SelectDeveloper = New System.Windows.Forms.Label()
        Me.SelectSecurity = New System.Windows.Forms.Label()
        Me.SelectMessaging = New System.Windows.Forms.Label()
        Me.CommonSoftware = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Chk_DavMail = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Chk_Pidgin = New System.Windows.Forms.CheckBox()
        Me.CHk_MSSype = New System.Windows.Forms.CheckBox()
        Me.Chk_Thunderbird = New System.Windows.Forms.CheckBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Chk_YahooMessenger = New System.Windows.Forms.CheckBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.SelectCommon = New System.Windows.Forms.Label()
        Me.Chk_KeePass = New System.Windows.Forms.CheckBox()
        Me.Chk_MSEAntivirus = New System.Windows.Forms.CheckBox()
        Me.Chk_Spybot = New System.Windows.Forms.CheckBox()
        Me.Chk_Malwarebytes = New System.Windows.Forms.CheckBox()
        Me.Common_Label = New System.Windows.Forms.Label()
        Me.Chk_AdobeReader = New System.Windows.Forms.CheckBox()
        Me.Chk_OracleJavax64 = New System.Windows.Forms.CheckBox()
        Me.Chk_AdobeShockwave = New System.Windows.Forms.CheckBox()
        Me.Chk_OracleJavax86 = New System.Windows.Forms.CheckBox()
        Me.Chk_AdobeFlashPlayer = New System.Windows.Forms.CheckBox()
        Me.Chk_AdobeFlashPlugin = New System.Windows.Forms.CheckBox()
        Me.Chk_AdobeAir = New System.Windows.Forms.CheckBox()
        Me.Chk_MSSilverlight = New System.Windows.Forms.CheckBox()
        Me.UpdateBtnImage = New System.Windows.Forms.PictureBox()
        Me.SysTrayMenu.SuspendLayout()
        Me.ProgramMenuStrip.SuspendLayout()
        Me.StartupMenuStrip.SuspendLayout()
        Me.About.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.VersionBox.SuspendLayout()
        Me.ScheduleTab.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.WindowsUpdateBox.SuspendLayout()
        Me.ModeGroupBox.SuspendLayout()
        Me.ScheduleGroup.SuspendLayout()
        Me.Uninstaller.SuspendLayout()
        CType(Me.PicUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_Search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Uninstall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UpdateStatusTab.SuspendLayout()
        CType(Me.Loading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RTBRightClick.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.OptionsTab.SuspendLayout()
        Me.Panel_Skip.SuspendLayout()
        CType(Me.LogPathPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Website.SuspendLayout()
        Me.BannerPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdatesInstalledIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGOICON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdatesNeededIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AppPanel.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommonSoftware, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBtnImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'updater
        '
        Me.updater.WorkerReportsProgress = True
        Me.updater.WorkerSupportsCancellation = True
        '
        'BTN
        '
        Me.BTN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.BTN.FlatAppearance.BorderSize = 0
        Me.BTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN.Location = New System.Drawing.Point(533, 434)
        Me.BTN.Name = "BTN"
        Me.BTN.Size = New System.Drawing.Size(260, 24)
        Me.BTN.TabIndex = 1
        Me.BTN.Text = "Perform Updates"
        Me.BTN.UseVisualStyleBackColor = False
        '
        'updateprogressbar
        '
        Me.updateprogressbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.updateprogressbar.Location = New System.Drawing.Point(277, 434)
        Me.updateprogressbar.Name = "updateprogressbar"
        Me.updateprogressbar.Size = New System.Drawing.Size(250, 24)
        Me.updateprogressbar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.updateprogressbar.TabIndex = 20
        Me.updateprogressbar.Visible = False
        '
        'progressbartimer
        '
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, -46)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, -46)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, -46)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, -46)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(150, 175)
        '
        'Winupdate
        '
        Me.Winupdate.WorkerReportsProgress = True
        Me.Winupdate.WorkerSupportsCancellation = True
        '
        'restorepoint
        '
        '
        'CLOSEBTN
        '
        Me.CLOSEBTN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLOSEBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.CLOSEBTN.FlatAppearance.BorderSize = 0
        Me.CLOSEBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CLOSEBTN.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.CLOSEBTN.Location = New System.Drawing.Point(533, 434)
        Me.CLOSEBTN.Name = "CLOSEBTN"
        Me.CLOSEBTN.Size = New System.Drawing.Size(260, 24)
        Me.CLOSEBTN.TabIndex = 89
        Me.CLOSEBTN.Text = "Cancel Updater..."
        Me.CLOSEBTN.UseVisualStyleBackColor = False
        Me.CLOSEBTN.Visible = False
        '
        'winupdateload
        '
        Me.winupdateload.WorkerReportsProgress = True
        Me.winupdateload.WorkerSupportsCancellation = True
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 200
        Me.ToolTip.AutoPopDelay = 10000
        Me.ToolTip.InitialDelay = 200
        Me.ToolTip.ReshowDelay = 40
        '
        'CHKBTN
        '
        Me.CHKBTN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHKBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.CHKBTN.FlatAppearance.BorderSize = 0
        Me.CHKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHKBTN.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBTN.Location = New System.Drawing.Point(277, 434)
        Me.CHKBTN.Name = "CHKBTN"
        Me.CHKBTN.Size = New System.Drawing.Size(250, 24)
        Me.CHKBTN.TabIndex = 5
        Me.CHKBTN.Text = "Re-Check Software"
        Me.CHKBTN.UseVisualStyleBackColor = False
        '
        'SysTray
        '
        Me.SysTray.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.SysTray.BalloonTipText = "RallaTix is now in the system tray"
        Me.SysTray.BalloonTipTitle = "RallaTix"
        Me.SysTray.ContextMenuStrip = Me.SysTrayMenu
        Me.SysTray.Text = "RallaTix"
        '
        'SysTrayMenu
        '
        Me.SysTrayMenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SysTrayMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.SysTrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SysTrayMenuOpen, Me.ToolStripSeparator1, Me.ToolStripMenuItem4})
        Me.SysTrayMenu.Name = "ReaderRightClickMenu"
        Me.SysTrayMenu.Size = New System.Drawing.Size(104, 54)
        '
        'SysTrayMenuOpen
        '
        Me.SysTrayMenuOpen.Name = "SysTrayMenuOpen"
        Me.SysTrayMenuOpen.Size = New System.Drawing.Size(103, 22)
        Me.SysTrayMenuOpen.Text = "Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(100, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem4.Text = "Exit"
        '
        'ProgramMenuStrip
        '
        Me.ProgramMenuStrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProgramMenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ProgramMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoUninstall, Me.ToolStripSeparator15, Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.RemoveProgramEntry, Me.ToolStripSeparator6, Me.ViewWindowsUpdatesToolStripMenuItem, Me.ToolStripSeparator8, Me.RefreshListToolStripMenuItem, Me.ToolStripSeparator22, Me.FilterByProgramNameToolStripMenuItem, Me.ToolStripSeparator38, Me.CSV_Export})
        Me.ProgramMenuStrip.Name = "ReaderRightClickMenu"
        Me.ProgramMenuStrip.Size = New System.Drawing.Size(235, 194)
        '
        'AutoUninstall
        '
        Me.AutoUninstall.Name = "AutoUninstall"
        Me.AutoUninstall.Size = New System.Drawing.Size(234, 22)
        Me.AutoUninstall.Text = "Auto Uninstall (If Available)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(231, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(234, 22)
        Me.ToolStripMenuItem3.Text = "Normal Uninstall"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(231, 6)
        '
        'RemoveProgramEntry
        '
        Me.RemoveProgramEntry.Name = "RemoveProgramEntry"
        Me.RemoveProgramEntry.Size = New System.Drawing.Size(234, 22)
        Me.RemoveProgramEntry.Text = "Remove Program Entry"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(231, 6)
        '
        'ViewWindowsUpdatesToolStripMenuItem
        '
        Me.ViewWindowsUpdatesToolStripMenuItem.Name = "ViewWindowsUpdatesToolStripMenuItem"
        Me.ViewWindowsUpdatesToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ViewWindowsUpdatesToolStripMenuItem.Text = "Show/Hide Windows Updates"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(231, 6)
        '
        'RefreshListToolStripMenuItem
        '
        Me.RefreshListToolStripMenuItem.Name = "RefreshListToolStripMenuItem"
        Me.RefreshListToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.RefreshListToolStripMenuItem.Text = "Refresh Program List"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(231, 6)
        '
        'FilterByProgramNameToolStripMenuItem
        '
        Me.FilterByProgramNameToolStripMenuItem.Name = "FilterByProgramNameToolStripMenuItem"
        Me.FilterByProgramNameToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.FilterByProgramNameToolStripMenuItem.Text = "Filter By Program Name"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(231, 6)
        '
        'CSV_Export
        '
        Me.CSV_Export.Name = "CSV_Export"
        Me.CSV_Export.Size = New System.Drawing.Size(234, 22)
        Me.CSV_Export.Text = "Export To CSV File"
        '
        'StartupMenuStrip
        '
        Me.StartupMenuStrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.StartupMenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StartupMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem, Me.ToolStripSeparator12, Me.DisableToolStripMenuItem, Me.ToolStripSeparator11, Me.DeleteStatupItemToolStripMenuItem, Me.ToolStripSeparator13, Me.ExportToCSVFileToolStripMenuItem})
        Me.StartupMenuStrip.Name = "ReaderRightClickMenu"
        Me.StartupMenuStrip.Size = New System.Drawing.Size(209, 110)
        Me.StartupMenuStrip.Text = "Delete Startup Item"
        '
        'EnableToolStripMenuItem
        '
        Me.EnableToolStripMenuItem.Name = "EnableToolStripMenuItem"
        Me.EnableToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.EnableToolStripMenuItem.Text = "Enable Startup Item"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(205, 6)
        '
        'DisableToolStripMenuItem
        '
        Me.DisableToolStripMenuItem.Name = "DisableToolStripMenuItem"
        Me.DisableToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DisableToolStripMenuItem.Text = "Disable Startup Item"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(205, 6)
        '
        'DeleteStatupItemToolStripMenuItem
        '
        Me.DeleteStatupItemToolStripMenuItem.Name = "DeleteStatupItemToolStripMenuItem"
        Me.DeleteStatupItemToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DeleteStatupItemToolStripMenuItem.Text = "Delete Statup Item"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(205, 6)
        '
        'ExportToCSVFileToolStripMenuItem
        '
        Me.ExportToCSVFileToolStripMenuItem.Name = "ExportToCSVFileToolStripMenuItem"
        Me.ExportToCSVFileToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExportToCSVFileToolStripMenuItem.Text = "Export Items To CSV File"
        '
        'TotalUpdates
        '
        Me.TotalUpdates.Interval = 1000
        '
        'About
        '
        Me.About.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.About.Controls.Add(Me.GroupBox3)
        Me.About.Controls.Add(Me.VersionBox)
        Me.About.Location = New System.Drawing.Point(4, 28)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(507, 338)
        Me.About.TabIndex = 5
        Me.About.Text = "About"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.LinkLabel4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.LinkLabel3)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Copyright)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 71)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(484, 175)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Information:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(321, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Contributors: Jane Doe, John Roe, Alex Sample"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 123)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(224, 18)
        Me.LinkLabel4.TabIndex = 6
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Click here to view RallaTix logs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(334, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "You can report bugs or request features on our forum"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(343, 96)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(48, 18)
        Me.LinkLabel3.TabIndex = 4
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Forum"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(337, 71)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(33, 18)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Link"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "If you would like to donate go to our download page"
        '
        'Copyright
        '
        Me.Copyright.AutoSize = True
        Me.Copyright.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.Location = New System.Drawing.Point(6, 21)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(389, 18)
        Me.Copyright.TabIndex = 0
        Me.Copyright.Text = "Copyright © 2011 - 2015 | Sam Example | All Rights Reserved"
        '
        'VersionBox
        '
        Me.VersionBox.Controls.Add(Me.VersionLabel)
        Me.VersionBox.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Me.VersionBox.Location = New System.Drawing.Point(4, 10)
        Me.VersionBox.Name = "VersionBox"
        Me.VersionBox.Size = New System.Drawing.Size(484, 51)
        Me.VersionBox.TabIndex = 1
        Me.VersionBox.TabStop = False
        Me.VersionBox.Text = "Version Information:"
        '
        'VersionLabel
        '
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.VersionLabel.ForeColor = System.Drawing.Color.Black
        Me.VersionLabel.Location = New System.Drawing.Point(6, 20)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(432, 29)
        Me.VersionLabel.TabIndex = 0
        Me.VersionLabel.Text = "Version"
        '
        'ScheduleTab
        '
        Me.ScheduleTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ScheduleTab.Controls.Add(Me.DeleteSchTask)
        Me.ScheduleTab.Controls.Add(Me.GroupBox4)
        Me.ScheduleTab.Controls.Add(Me.BTN_ScheduleRecommended)
        Me.ScheduleTab.Controls.Add(Me.BTN_SCHEDULECLEAR)
        Me.ScheduleTab.Controls.Add(Me.WindowsUpdateBox)
        Me.ScheduleTab.Controls.Add(Me.ModeGroupBox)
        Me.ScheduleTab.Controls.Add(Me.ScheduleGroup)
        Me.ScheduleTab.Controls.Add(Me.BTB_ScheduleSave)
        Me.ScheduleTab.Location = New System.Drawing.Point(4, 28)
        Me.ScheduleTab.Name = "ScheduleTab"
        Me.ScheduleTab.Size = New System.Drawing.Size(507, 338)
        Me.ScheduleTab.TabIndex = 6
        Me.ScheduleTab.Text = "Schedule"
        '
        'DeleteSchTask
        '
        Me.DeleteSchTask.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteSchTask.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.DeleteSchTask.Location = New System.Drawing.Point(307, 231)
        Me.DeleteSchTask.Name = "DeleteSchTask"
        Me.DeleteSchTask.Size = New System.Drawing.Size(90, 27)
        Me.DeleteSchTask.TabIndex = 8
        Me.DeleteSchTask.Text = "Delete"
        Me.DeleteSchTask.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblMissedRuns)
        Me.GroupBox4.Controls.Add(Me.LblEnabled)
        Me.GroupBox4.Controls.Add(Me.LblLastRun)
        Me.GroupBox4.Controls.Add(Me.LblNextRun)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 167)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(486, 57)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current Scheduled Task"
        '
        'LblMissedRuns
        '
        Me.LblMissedRuns.AutoSize = True
        Me.LblMissedRuns.Location = New System.Drawing.Point(198, 34)
        Me.LblMissedRuns.Name = "LblMissedRuns"
        Me.LblMissedRuns.Size = New System.Drawing.Size(98, 18)
        Me.LblMissedRuns.TabIndex = 5
        Me.LblMissedRuns.Text = "Missed Runs = "
        '
        'LblEnabled
        '
        Me.LblEnabled.AutoSize = True
        Me.LblEnabled.Location = New System.Drawing.Point(198, 16)
        Me.LblEnabled.Name = "LblEnabled"
        Me.LblEnabled.Size = New System.Drawing.Size(71, 18)
        Me.LblEnabled.TabIndex = 4
        Me.LblEnabled.Text = "Enabled = "
        '
        'LblLastRun
        '
        Me.LblLastRun.AutoSize = True
        Me.LblLastRun.Location = New System.Drawing.Point(6, 34)
        Me.LblLastRun.Name = "LblLastRun"
        Me.LblLastRun.Size = New System.Drawing.Size(72, 18)
        Me.LblLastRun.TabIndex = 3
        Me.LblLastRun.Text = "Last Run = "
        '
        'LblNextRun
        '
        Me.LblNextRun.AutoSize = True
        Me.LblNextRun.Location = New System.Drawing.Point(6, 16)
        Me.LblNextRun.Name = "LblNextRun"
        Me.LblNextRun.Size = New System.Drawing.Size(78, 18)
        Me.LblNextRun.TabIndex = 0
        Me.LblNextRun.Text = "Next Run = "
        '
        'BTN_ScheduleRecommended
        '
        Me.BTN_ScheduleRecommended.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_ScheduleRecommended.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.BTN_ScheduleRecommended.Location = New System.Drawing.Point(115, 231)
        Me.BTN_ScheduleRecommended.Name = "BTN_ScheduleRecommended"
        Me.BTN_ScheduleRecommended.Size = New System.Drawing.Size(187, 27)
        Me.BTN_ScheduleRecommended.TabIndex = 6
        Me.BTN_ScheduleRecommended.Text = "Apply Recommended"
        Me.BTN_ScheduleRecommended.UseVisualStyleBackColor = True
        '
        'BTN_SCHEDULECLEAR
        '
        Me.BTN_SCHEDULECLEAR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_SCHEDULECLEAR.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
