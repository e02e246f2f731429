Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'MinimizeToTray_CHK
        '
        Me.MinimizeToTray_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeToTray_CHK.Location = New System.Drawing.Point(225, 477)
        Me.MinimizeToTray_CHK.Name = "MinimizeToTray_CHK"
        Me.MinimizeToTray_CHK.Size = New System.Drawing.Size(244, 40)
        Me.MinimizeToTray_CHK.TabIndex = 30
        Me.MinimizeToTray_CHK.Text = "Minimize to system tray when minimized"
        Me.MinimizeToTray_CHK.UseVisualStyleBackColor = True
        '
        'DisableAutoUpdate_CHK
        '
        Me.DisableAutoUpdate_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisableAutoUpdate_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisableAutoUpdate_CHK.Location = New System.Drawing.Point(225, 233)
        Me.DisableAutoUpdate_CHK.Name = "DisableAutoUpdate_CHK"
        Me.DisableAutoUpdate_CHK.Size = New System.Drawing.Size(247, 22)
        Me.DisableAutoUpdate_CHK.TabIndex = 29
        Me.DisableAutoUpdate_CHK.Text = "Disable RallaTix Self-Updater"
        Me.DisableAutoUpdate_CHK.UseVisualStyleBackColor = True
        '
        'RestorePoint_CHK
        '
        Me.RestorePoint_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestorePoint_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestorePoint_CHK.Location = New System.Drawing.Point(225, 69)
        Me.RestorePoint_CHK.Name = "RestorePoint_CHK"
        Me.RestorePoint_CHK.Size = New System.Drawing.Size(245, 40)
        Me.RestorePoint_CHK.TabIndex = 34
        Me.RestorePoint_CHK.Text = "Create restore point prior to any update operations"
        Me.RestorePoint_CHK.UseVisualStyleBackColor = True
        '
        'Reset_OPT
        '
        Me.Reset_OPT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset_OPT.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_OPT.Location = New System.Drawing.Point(109, 527)
        Me.Reset_OPT.Name = "Reset_OPT"
        Me.Reset_OPT.Size = New System.Drawing.Size(93, 27)
        Me.Reset_OPT.TabIndex = 5
        Me.Reset_OPT.Text = "Reset"
        Me.Reset_OPT.UseVisualStyleBackColor = True
        '
        'SaveLog_CHK
        '
        Me.SaveLog_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveLog_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLog_CHK.Location = New System.Drawing.Point(246, 13)
        Me.SaveLog_CHK.Name = "SaveLog_CHK"
        Me.SaveLog_CHK.Size = New System.Drawing.Size(193, 22)
        Me.SaveLog_CHK.TabIndex = 28
        Me.SaveLog_CHK.Text = "Log save location"
        Me.SaveLog_CHK.UseVisualStyleBackColor = True
        '
        'SeperatorLabel
        '
        Me.SeperatorLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SeperatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SeperatorLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeperatorLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeperatorLabel.Location = New System.Drawing.Point(213, 9)
        Me.SeperatorLabel.Name = "SeperatorLabel"
        Me.SeperatorLabel.Size = New System.Drawing.Size(3, 31126)
        Me.SeperatorLabel.TabIndex = 25
        '
        'BTN_CMDLINE
        '
        Me.BTN_CMDLINE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_CMDLINE.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_CMDLINE.Location = New System.Drawing.Point(10, 527)
        Me.BTN_CMDLINE.Name = "BTN_CMDLINE"
        Me.BTN_CMDLINE.Size = New System.Drawing.Size(93, 27)
        Me.BTN_CMDLINE.TabIndex = 27
        Me.BTN_CMDLINE.Text = "Switchs"
        Me.BTN_CMDLINE.UseVisualStyleBackColor = True
        '
        'LogPathPicture
        '
        Me.LogPathPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LogPathPicture.ErrorImage = Nothing
        Me.LogPathPicture.Image = My.Resources.Resources.FolderBrowse
        Me.LogPathPicture.Location = New System.Drawing.Point(224, 14)
        Me.LogPathPicture.Name = "LogPathPicture"
        Me.LogPathPicture.Size = New System.Drawing.Size(16, 16)
        Me.LogPathPicture.TabIndex = 27
        Me.LogPathPicture.TabStop = False
        '
        'Website
        '
        Me.Website.Controls.Add(Me.WebBrowser1)
        Me.Website.Location = New System.Drawing.Point(4, 28)
        Me.Website.Margin = New System.Windows.Forms.Padding(2)
        Me.Website.Name = "Website"
        Me.Website.Padding = New System.Windows.Forms.Padding(2)
        Me.Website.Size = New System.Drawing.Size(507, 338)
        Me.Website.TabIndex = 7
        Me.Website.Text = "Website"
        Me.Website.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(2, 2)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(13, 13)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(503, 334)
        Me.WebBrowser1.TabIndex = 0
        '
        'BannerPanel
        '
        Me.BannerPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BannerPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.BannerPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BannerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BannerPanel.Controls.Add(Me.PictureBox2)
        Me.BannerPanel.Controls.Add(Me.UpdateIcon)
        Me.BannerPanel.Controls.Add(Me.PictureBox1)
        Me.BannerPanel.Controls.Add(Me.UpdatesInstalledText)
        Me.BannerPanel.Controls.Add(Me.UpdatesInstalledIcon)
        Me.BannerPanel.Controls.Add(Me.updatelbl)
        Me.BannerPanel.Controls.Add(Me.rallatixlabel)
        Me.BannerPanel.Controls.Add(Me.iplabel)
        Me.BannerPanel.Controls.Add(Me.operatingsystem)
        Me.BannerPanel.Controls.Add(Me.LOGOICON)
        Me.BannerPanel.Controls.Add(Me.complience)
        Me.BannerPanel.Controls.Add(Me.UpdatesNeededIcon)
        Me.BannerPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BannerPanel.Location = New System.Drawing.Point(-1, 0)
        Me.BannerPanel.Name = "BannerPanel"
        Me.BannerPanel.Size = New System.Drawing.Size(816, 50)
        Me.BannerPanel.TabIndex = 90
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.Twitter
        Me.PictureBox2.Location = New System.Drawing.Point(730, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 106
        Me.PictureBox2.TabStop = False
        '
        'UpdateIcon
        '
        Me.UpdateIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UpdateIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdateIcon.Image = My.Resources.Resources.WinUpdates20
        Me.UpdateIcon.Location = New System.Drawing.Point(572, 26)
        Me.UpdateIcon.Name = "UpdateIcon"
        Me.UpdateIcon.Size = New System.Drawing.Size(20, 20)
        Me.UpdateIcon.TabIndex = 104
        Me.UpdateIcon.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.fb_icon
        Me.PictureBox1.Location = New System.Drawing.Point(768, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 103
        Me.PictureBox1.TabStop = False
        '
        'UpdatesInstalledText
        '
        Me.UpdatesInstalledText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UpdatesInstalledText.AutoSize = True
        Me.UpdatesInstalledText.Cursor = System.Windows.Forms.Cursors.Default
        Me.UpdatesInstalledText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.UpdatesInstalledText.ForeColor = System.Drawing.Color.White
        Me.UpdatesInstalledText.Location = New System.Drawing.Point(449, 29)
        Me.UpdatesInstalledText.Name = "UpdatesInstalledText"
        Me.UpdatesInstalledText.Size = New System.Drawing.Size(0, 15)
        Me.UpdatesInstalledText.TabIndex = 101
        '
        'UpdatesInstalledIcon
        '
        Me.UpdatesInstalledIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UpdatesInstalledIcon.Image = My.Resources.Resources.Good
        Me.UpdatesInstalledIcon.Location = New System.Drawing.Point(429, 25)
        Me.UpdatesInstalledIcon.Name = "UpdatesInstalledIcon"
        Me.UpdatesInstalledIcon.Size = New System.Drawing.Size(20, 20)
        Me.UpdatesInstalledIcon.TabIndex = 102
        Me.UpdatesInstalledIcon.TabStop = False
        '
        'updatelbl
        '
        Me.updatelbl.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.updatelbl.AutoSize = True
        Me.updatelbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.updatelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.updatelbl.ForeColor = System.Drawing.Color.White
        Me.updatelbl.Location = New System.Drawing.Point(592, 29)
        Me.updatelbl.Name = "updatelbl"
        Me.updatelbl.Size = New System.Drawing.Size(138, 15)
        Me.updatelbl.TabIndex = 100
        Me.updatelbl.Text = "Scanning For Updates..."
        '
        'rallatixlabel
        '
        Me.rallatixlabel.AutoSize = True
        Me.rallatixlabel.BackColor = System.Drawing.Color.Transparent
        Me.rallatixlabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.rallatixlabel.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rallatixlabel.ForeColor = System.Drawing.Color.White
        Me.rallatixlabel.Location = New System.Drawing.Point(51, 30)
        Me.rallatixlabel.Name = "rallatixlabel"
        Me.rallatixlabel.Size = New System.Drawing.Size(83, 18)
        Me.rallatixlabel.TabIndex = 59
        Me.rallatixlabel.Text = "RallaTix"
        '
        'iplabel
        '
        Me.iplabel.AutoSize = True
        Me.iplabel.BackColor = System.Drawing.Color.Transparent
        Me.iplabel.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iplabel.ForeColor = System.Drawing.Color.White
        Me.iplabel.Location = New System.Drawing.Point(51, 15)
        Me.iplabel.Name = "iplabel"
        Me.iplabel.Size = New System.Drawing.Size(78, 18)
        Me.iplabel.TabIndex = 57
        Me.iplabel.Text = "Hostname: "
        '
        'operatingsystem
        '
        Me.operatingsystem.AutoSize = True
        Me.operatingsystem.BackColor = System.Drawing.Color.Transparent
        Me.operatingsystem.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.operatingsystem.ForeColor = System.Drawing.Color.White
        Me.operatingsystem.Location = New System.Drawing.Point(51, 0)
        Me.operatingsystem.Name = "operatingsystem"
        Me.operatingsystem.Size = New System.Drawing.Size(32, 18)
        Me.operatingsystem.TabIndex = 56
        Me.operatingsystem.Text = "OS: "
        '
        'LOGOICON
        '
        Me.LOGOICON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LOGOICON.Image = My.Resources.Resources.LeftLogo
        Me.LOGOICON.Location = New System.Drawing.Point(1, 0)
        Me.LOGOICON.Margin = New System.Windows.Forms.Padding(2)
        Me.LOGOICON.Name = "LOGOICON"
        Me.LOGOICON.Size = New System.Drawing.Size(45, 45)
        Me.LOGOICON.TabIndex = 105
        Me.LOGOICON.TabStop = False
        '
        'complience
        '
        Me.complience.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.complience.AutoSize = True
        Me.complience.Cursor = System.Windows.Forms.Cursors.Default
        Me.complience.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.complience.ForeColor = System.Drawing.Color.White
        Me.complience.Location = New System.Drawing.Point(313, 29)
        Me.complience.Name = "complience"
        Me.complience.Size = New System.Drawing.Size(0, 15)
        Me.complience.TabIndex = 97
        '
        'UpdatesNeededIcon
        '
        Me.UpdatesNeededIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UpdatesNeededIcon.Image = My.Resources.Resources.Good
        Me.UpdatesNeededIcon.Location = New System.Drawing.Point(293, 25)
        Me.UpdatesNeededIcon.Name = "UpdatesNeededIcon"
        Me.UpdatesNeededIcon.Size = New System.Drawing.Size(20, 20)
        Me.UpdatesNeededIcon.TabIndex = 99
        Me.UpdatesNeededIcon.TabStop = False
        '
        'SoftwareSearch
        '
        Me.SoftwareSearch.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SoftwareSearch.Location = New System.Drawing.Point(13, 58)
        Me.SoftwareSearch.Multiline = True
        Me.SoftwareSearch.Name = "SoftwareSearch"
        Me.SoftwareSearch.Size = New System.Drawing.Size(260, 25)
        Me.SoftwareSearch.TabIndex = 224
        Me.SoftwareSearch.Text = "Search Apps"
        '
        'AppPanel
        '
        Me.AppPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AppPanel.AutoScroll = True
        Me.AppPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AppPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.AppPanel.Controls.Add(Me.Chk_WinUAE)
        Me.AppPanel.Controls.Add(Me.Chk_TeraCopy)
        Me.AppPanel.Controls.Add(Me.Chk_DriverBooster)
        Me.AppPanel.Controls.Add(Me.Chk_Putty)
        Me.AppPanel.Controls.Add(Me.Chk_OwnCloud)
        Me.AppPanel.Controls.Add(Me.Chk_Vuze)
        Me.AppPanel.Controls.Add(Me.Chk_eMule)
        Me.AppPanel.Controls.Add(Me.Chk_GOMPlayer)
        Me.AppPanel.Controls.Add(Me.Chk_jetAudioBasic)
        Me.AppPanel.Controls.Add(Me.Chk_MP3Tag)
        Me.AppPanel.Controls.Add(Me.Chk_Avant)
        Me.AppPanel.Controls.Add(Me.Chk_AVGFree)
        Me.AppPanel.Controls.Add(Me.Chk_SumatraPDF)
        Me.AppPanel.Controls.Add(Me.Chk_TeamSpeak)
        Me.AppPanel.Controls.Add(Me.Chk_ClassicShell)
        Me.AppPanel.Controls.Add(Me.Chk_MalwareBytesAntiExploit)
        Me.AppPanel.Controls.Add(Me.Chk_Unchecky)
        Me.AppPanel.Controls.Add(Me.Chk_StartupDelayer)
        Me.AppPanel.Controls.Add(Me.Chk_autohotkey)
        Me.AppPanel.Controls.Add(Me.PictureBox8)
        Me.AppPanel.Controls.Add(Me.PictureBox3)
        Me.AppPanel.Controls.Add(Me.Chk_AppleiTunes)
        Me.AppPanel.Controls.Add(Me.Chk_CPUZ)
        Me.AppPanel.Controls.Add(Me.PictureBox6)
        Me.AppPanel.Controls.Add(Me.Chk_WhoCrashed)
        Me.AppPanel.Controls.Add(Me.Chk_AnyVideoConverter)
        Me.AppPanel.Controls.Add(Me.Chk_SimpleSystemTweaker)
        Me.AppPanel.Controls.Add(Me.Chk_Safari)
        Me.AppPanel.Controls.Add(Me.Chk_FreeDownloadManager)
        Me.AppPanel.Controls.Add(Me.Chk_Klite)
        Me.AppPanel.Controls.Add(Me.Chk_Revo)
        Me.AppPanel.Controls.Add(Me.Chk_SUPERAntiSpyware)
        Me.AppPanel.Controls.Add(Me.Chk_WindowsRepair)
        Me.AppPanel.Controls.Add(Me.MultimediaLabel)
        Me.AppPanel.Controls.Add(Me.Label8)
        Me.AppPanel.Controls.Add(Me.Chk_GlaryUtilities)
        Me.AppPanel.Controls.Add(Me.Chk_Audacity)
        Me.AppPanel.Controls.Add(Me.Chk_PeaZip)
        Me.AppPanel.Controls.Add(Me.Chk_OracleJava8x64)
        Me.AppPanel.Controls.Add(Me.CHk_CCleaner)
        Me.AppPanel.Controls.Add(Me.Chk_PotPlayer)
        Me.AppPanel.Controls.Add(Me.SelectUtilities)
        Me.AppPanel.Controls.Add(Me.Chk_GoogleChrome)
        Me.AppPanel.Controls.Add(Me.Chk_Launchy)
        Me.AppPanel.Controls.Add(Me.Chk_AppleQuicktime)
        Me.AppPanel.Controls.Add(Me.Chk_HWMonitor)
        Me.AppPanel.Controls.Add(Me.Chk_OracleJava8x86)
        Me.AppPanel.Controls.Add(Me.Chk_PureSync)
        Me.AppPanel.Controls.Add(Me.Chk_Foobar2000)
        Me.AppPanel.Controls.Add(Me.Chk_ProcessHacker)
        Me.AppPanel.Controls.Add(Me.Chk_MozillaFirefox)
        Me.AppPanel.Controls.Add(Me.Label4)
        Me.AppPanel.Controls.Add(Me.Chk_RealPlayer)
        Me.AppPanel.Controls.Add(Me.Chk_7Zip)
        Me.AppPanel.Controls.Add(Me.Chk_Zoner)
        Me.AppPanel.Controls.Add(Me.Chk_Winrar)
        Me.AppPanel.Controls.Add(Me.Chk_SMPlayer)
        Me.AppPanel.Controls.Add(Me.Chk_HotspotShield)
        Me.AppPanel.Controls.Add(Me.Chk_Opera)
        Me.AppPanel.Controls.Add(Me.Chk_WiseRegistryCleaner)
        Me.AppPanel.Controls.Add(Me.Chk_MediaInfo)
        Me.AppPanel.Controls.Add(Me.SelectBrowsers)
        Me.AppPanel.Controls.Add(Me.Chk_WinAMP)
        Me.AppPanel.Controls.Add(Me.PictureBox12)
        Me.AppPanel.Controls.Add(Me.Chk_MPC)
        Me.AppPanel.Controls.Add(Me.Chk_NokiaOVI)
        Me.AppPanel.Controls.Add(Me.Chk_VLCPlayer)
        Me.AppPanel.Controls.Add(Me.PictureBox11)
        Me.AppPanel.Controls.Add(Me.SelectMultimedia)
        Me.AppPanel.Controls.Add(Me.Chk_NokiaPC)
        Me.AppPanel.Controls.Add(Me.PictureBox7)
        Me.AppPanel.Controls.Add(Me.Chk_SamsungKies)
        Me.AppPanel.Controls.Add(Me.Chk_GoogleEarth)
        Me.AppPanel.Controls.Add(Me.Chk_SonyPC)
        Me.AppPanel.Controls.Add(Me.GraphicsLabel)
        Me.AppPanel.Controls.Add(Me.Chk_DAEMONToolsLite)
        Me.AppPanel.Controls.Add(Me.Label14)
        Me.AppPanel.Controls.Add(Me.Chk_Orgin)
        Me.AppPanel.Controls.Add(Me.SelectPhone)
        Me.AppPanel.Controls.Add(Me.PictureBox10)
        Me.AppPanel.Controls.Add(Me.Chk_Uplay)
        Me.AppPanel.Controls.Add(Me.Chk_Gimp)
        Me.AppPanel.Controls.Add(Me.MiscellaneousLabel)
        Me.AppPanel.Controls.Add(Me.Chk_WorldWideTelescope)
        Me.AppPanel.Controls.Add(Me.SelectSharing)
        Me.AppPanel.Controls.Add(Me.SelectMiscellaneous)
        Me.AppPanel.Controls.Add(Me.Chk_IrFanView)
        Me.AppPanel.Controls.Add(Me.Chk_Steam)
        Me.AppPanel.Controls.Add(Me.PictureBox4)
        Me.AppPanel.Controls.Add(Me.Chk_Paint)
        Me.AppPanel.Controls.Add(Me.Chk_Utorrent)
        Me.AppPanel.Controls.Add(Me.Chk_Picasa)
        Me.AppPanel.Controls.Add(Me.Chk_WinSCP)
        Me.AppPanel.Controls.Add(Me.SelectGraphics)
        Me.AppPanel.Controls.Add(Me.Chk_VirtualBox)
        Me.AppPanel.Controls.Add(Me.Chk_TeamViewer)
        Me.AppPanel.Controls.Add(Me.Chk_Wireshark)
        Me.AppPanel.Controls.Add(Me.Chk_QBTorrent)
        Me.AppPanel.Controls.Add(Me.Label12)
        Me.AppPanel.Controls.Add(Me.Chk_TortoiseSVN)
        Me.AppPanel.Controls.Add(Me.Chk_Icloud)
        Me.AppPanel.Controls.Add(Me.chk_WinDirStat)
        Me.AppPanel.Controls.Add(Me.Chk_SCCM2007Tookit)
        Me.AppPanel.Controls.Add(Me.CHk_SanBoxie)
        Me.AppPanel.Controls.Add(Me.Chk_FTPRush)
        Me.AppPanel.Controls.Add(Me.Chk_FileZilla)
        Me.AppPanel.Controls.Add(Me.Chk_CoreFTP)
        Me.AppPanel.Controls.Add(Me.Chk_EditPadLite)
        Me.AppPanel.Controls.Add(Me.Label6)
        Me.AppPanel.Controls.Add(Me.Chk_NotePad)
        Me.AppPanel.Controls.Add(Me.chk_NoteTabLight)
        Me.AppPanel.Controls.Add(Me.SelectDeveloper)
        Me.AppPanel.Controls.Add(Me.SelectSecurity)
        Me.AppPanel.Controls.Add(Me.SelectMessaging)
        Me.AppPanel.Controls.Add(Me.SelectMediaTools)
        Me.AppPanel.Controls.Add(Me.Chk_FoxitReader)
        Me.AppPanel.Controls.Add(Me.CommonSoftware)
        Me.AppPanel.Controls.Add(Me.Chk_OpenOffice)
        Me.AppPanel.Controls.Add(Me.PictureBox9)
        Me.AppPanel.Controls.Add(Me.Chk_DavMail)
        Me.AppPanel.Controls.Add(Me.Label11)
        Me.AppPanel.Controls.Add(Me.Label15)
        Me.AppPanel.Controls.Add(Me.Chk_Pidgin)
        Me.AppPanel.Controls.Add(Me.CHk_MSSype)
        Me.AppPanel.Controls.Add(Me.Chk_Thunderbird)
        Me.AppPanel.Controls.Add(Me.PictureBox5)
        Me.AppPanel.Controls.Add(Me.Chk_YahooMessenger)
        Me.AppPanel.Controls.Add(Me.Chk_CDBurnerXP)
        Me.AppPanel.Controls.Add(Me.Chk_Evernote)
        Me.AppPanel.Controls.Add(Me.Chk_LibreOffice)
        Me.AppPanel.Controls.Add(Me.Chk_FeedDemon)
        Me.AppPanel.Controls.Add(Me.Chk_PNotes)
        Me.AppPanel.Controls.Add(Me.Chk_Imgburn)
        Me.AppPanel.Controls.Add(Me.Chk_PDFedit)
        Me.AppPanel.Controls.Add(Me.Chk_MagicISOCHK)
        Me.AppPanel.Controls.Add(Me.PictureBox13)
        Me.AppPanel.Controls.Add(Me.Label7)
        Me.AppPanel.Controls.Add(Me.SelectCommon)
        Me.AppPanel.Controls.Add(Me.Chk_KeePass)
        Me.AppPanel.Controls.Add(Me.Chk_MSEAntivirus)
        Me.AppPanel.Controls.Add(Me.Chk_Spybot)
        Me.AppPanel.Controls.Add(Me.Chk_Malwarebytes)
        Me.AppPanel.Controls.Add(Me.Common_Label)
        Me.AppPanel.Controls.Add(Me.Chk_AdobeReader)
        Me.AppPanel.Controls.Add(Me.Chk_OracleJavax64)
        Me.AppPanel.Controls.Add(Me.Chk_AdobeShockwave)
        Me.AppPanel.Controls.Add(Me.Chk_OracleJavax86)
        Me.AppPanel.Controls.Add(Me.Chk_AdobeFlashPlayer)
        Me.AppPanel.Controls.Add(Me.Chk_AdobeFlashPlugin)
        Me.AppPanel.Controls.Add(Me.Chk_AdobeAir)
        Me.AppPanel.Controls.Add(Me.Chk_MSSilverlight)
        Me.AppPanel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppPanel.ForeColor = System.Drawing.Color.Black
        Me.AppPanel.Location = New System.Drawing.Point(13, 83)
        Me.AppPanel.Name = "AppPanel"
        Me.AppPanel.Size = New System.Drawing.Size(259, 375)
        Me.AppPanel.TabIndex = 225
        '
        'Chk_WinUAE
        '
        Me.Chk_WinUAE.AutoSize = True
        Me.Chk_WinUAE.FlatAppearance.BorderSize = 0
        Me.Chk_WinUAE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WinUAE.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WinUAE.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinUAE.Location = New System.Drawing.Point(15, 1588)
        Me.Chk_WinUAE.Name = "Chk_WinUAE"
        Me.Chk_WinUAE.Size = New System.Drawing.Size(74, 22)
        Me.Chk_WinUAE.TabIndex = 681
        Me.Chk_WinUAE.Tag = "Utilities"
        Me.Chk_WinUAE.Text = "WinUAE"
        Me.Chk_WinUAE.UseVisualStyleBackColor = True
        '
        'Chk_TeraCopy
        '
        Me.Chk_TeraCopy.AutoSize = True
        Me.Chk_TeraCopy.FlatAppearance.BorderSize = 0
        Me.Chk_TeraCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_TeraCopy.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TeraCopy.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeraCopy.Location = New System.Drawing.Point(15, 1448)
        Me.Chk_TeraCopy.Name = "Chk_TeraCopy"
        Me.Chk_TeraCopy.Size = New System.Drawing.Size(81, 22)
        Me.Chk_TeraCopy.TabIndex = 680
        Me.Chk_TeraCopy.Tag = "Utilities"
        Me.Chk_TeraCopy.Text = "TeraCopy"
        Me.Chk_TeraCopy.UseVisualStyleBackColor = True
        '
        'Chk_DriverBooster
        '
        Me.Chk_DriverBooster.AutoSize = True
        Me.Chk_DriverBooster.FlatAppearance.BorderSize = 0
        Me.Chk_DriverBooster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_DriverBooster.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_DriverBooster.ForeColor = System.Drawing.Color.Black
        Me.Chk_DriverBooster.Location = New System.Drawing.Point(15, 1112)
        Me.Chk_DriverBooster.Name = "Chk_DriverBooster"
        Me.Chk_DriverBooster.Size = New System.Drawing.Size(113, 22)
        Me.Chk_DriverBooster.TabIndex = 679
        Me.Chk_DriverBooster.Tag = "Utilities"
        Me.Chk_DriverBooster.Text = "Driver Booster"
        Me.Chk_DriverBooster.UseVisualStyleBackColor = True
        '
        'Chk_Putty
        '
        Me.Chk_Putty.AutoSize = True
        Me.Chk_Putty.FlatAppearance.BorderSize = 0
        Me.Chk_Putty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Putty.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Putty.ForeColor = System.Drawing.Color.Black
        Me.Chk_Putty.Location = New System.Drawing.Point(15, 2395)
        Me.Chk_Putty.Name = "Chk_Putty"
        Me.Chk_Putty.Size = New System.Drawing.Size(60, 22)
        Me.Chk_Putty.TabIndex = 678
        Me.Chk_Putty.Tag = "Developer"
        Me.Chk_Putty.Text = "PuTTy"
        Me.Chk_Putty.UseVisualStyleBackColor = True
        '
        'Chk_OwnCloud
        '
        Me.Chk_OwnCloud.AutoSize = True
        Me.Chk_OwnCloud.FlatAppearance.BorderSize = 0
        Me.Chk_OwnCloud.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OwnCloud.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OwnCloud.ForeColor = System.Drawing.Color.Black
        Me.Chk_OwnCloud.Location = New System.Drawing.Point(15, 2671)
        Me.Chk_OwnCloud.Name = "Chk_OwnCloud"
        Me.Chk_OwnCloud.Size = New System.Drawing.Size(87, 22)
        Me.Chk_OwnCloud.TabIndex = 677
        Me.Chk_OwnCloud.Tag = "Sharing"
        Me.Chk_OwnCloud.Text = "ownCloud"
        Me.Chk_OwnCloud.UseVisualStyleBackColor = True
        '
        'Chk_Vuze
        '
        Me.Chk_Vuze.AutoSize = True
        Me.Chk_Vuze.FlatAppearance.BorderSize = 0
        Me.Chk_Vuze.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Vuze.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Vuze.ForeColor = System.Drawing.Color.Black
        Me.Chk_Vuze.Location = New System.Drawing.Point(15, 2781)
        Me.Chk_Vuze.Name = "Chk_Vuze"
        Me.Chk_Vuze.Size = New System.Drawing.Size(55, 22)
        Me.Chk_Vuze.TabIndex = 676
        Me.Chk_Vuze.Tag = "Sharing"
        Me.Chk_Vuze.Text = "Vuze"
        Me.Chk_Vuze.UseVisualStyleBackColor = True
        '
        'Chk_eMule
        '
        Me.Chk_eMule.AutoSize = True
        Me.Chk_eMule.FlatAppearance.BorderSize = 0
        Me.Chk_eMule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_eMule.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_eMule.ForeColor = System.Drawing.Color.Black
        Me.Chk_eMule.Location = New System.Drawing.Point(15, 2618)
        Me.Chk_eMule.Name = "Chk_eMule"
        Me.Chk_eMule.Size = New System.Drawing.Size(64, 22)
        Me.Chk_eMule.TabIndex = 675
        Me.Chk_eMule.Tag = "Sharing"
        Me.Chk_eMule.Text = "eMule"
        Me.Chk_eMule.UseVisualStyleBackColor = True
        '
        'Chk_GOMPlayer
        '
        Me.Chk_GOMPlayer.AutoSize = True
        Me.Chk_GOMPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_GOMPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_GOMPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_GOMPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_GOMPlayer.Location = New System.Drawing.Point(15, 587)
        Me.Chk_GOMPlayer.Name = "Chk_GOMPlayer"
        Me.Chk_GOMPlayer.Size = New System.Drawing.Size(97, 22)
        Me.Chk_GOMPlayer.TabIndex = 674
        Me.Chk_GOMPlayer.Tag = "Multimedia"
        Me.Chk_GOMPlayer.Text = "GOM Player"
        Me.Chk_GOMPlayer.UseVisualStyleBackColor = True
        '
        'Chk_jetAudioBasic
        '
        Me.Chk_jetAudioBasic.AutoSize = True
        Me.Chk_jetAudioBasic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_jetAudioBasic.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_jetAudioBasic.ForeColor = System.Drawing.Color.Black
        Me.Chk_jetAudioBasic.Location = New System.Drawing.Point(15, 640)
        Me.Chk_jetAudioBasic.Name = "Chk_jetAudioBasic"
        Me.Chk_jetAudioBasic.Size = New System.Drawing.Size(112, 22)
        Me.Chk_jetAudioBasic.TabIndex = 673
        Me.Chk_jetAudioBasic.Tag = "Multimedia"
        Me.Chk_jetAudioBasic.Text = "jetAudio Basic"
        Me.Chk_jetAudioBasic.UseVisualStyleBackColor = True
        '
        'Chk_MP3Tag
        '
        Me.Chk_MP3Tag.AutoSize = True
        Me.Chk_MP3Tag.FlatAppearance.BorderSize = 0
        Me.Chk_MP3Tag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MP3Tag.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MP3Tag.ForeColor = System.Drawing.Color.Black
        Me.Chk_MP3Tag.Location = New System.Drawing.Point(15, 749)
        Me.Chk_MP3Tag.Name = "Chk_MP3Tag"
        Me.Chk_MP3Tag.Size = New System.Drawing.Size(71, 22)
        Me.Chk_MP3Tag.TabIndex = 672
        Me.Chk_MP3Tag.Tag = "Multimedia"
        Me.Chk_MP3Tag.Text = "MP3Tag"
        Me.Chk_MP3Tag.UseVisualStyleBackColor = True
        '
        'Chk_Avant
        '
        Me.Chk_Avant.AutoSize = True
        Me.Chk_Avant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Avant.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Avant.ForeColor = System.Drawing.Color.Black
        Me.Chk_Avant.Location = New System.Drawing.Point(15, 341)
        Me.Chk_Avant.Name = "Chk_Avant"
        Me.Chk_Avant.Size = New System.Drawing.Size(114, 22)
        Me.Chk_Avant.TabIndex = 671
        Me.Chk_Avant.Tag = "Browsers"
        Me.Chk_Avant.Text = "Avant Browser"
        Me.Chk_Avant.UseVisualStyleBackColor = True
        '
        'Chk_AVGFree
        '
        Me.Chk_AVGFree.AutoSize = True
        Me.Chk_AVGFree.FlatAppearance.BorderSize = 0
        Me.Chk_AVGFree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AVGFree.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AVGFree.ForeColor = System.Drawing.Color.Black
        Me.Chk_AVGFree.Location = New System.Drawing.Point(15, 3031)
        Me.Chk_AVGFree.Name = "Chk_AVGFree"
        Me.Chk_AVGFree.Size = New System.Drawing.Size(81, 22)
        Me.Chk_AVGFree.TabIndex = 670
        Me.Chk_AVGFree.Tag = "Security"
        Me.Chk_AVGFree.Text = "AVG Free"
        Me.Chk_AVGFree.UseVisualStyleBackColor = True
        '
        'Chk_SumatraPDF
        '
        Me.Chk_SumatraPDF.AutoSize = True
        Me.Chk_SumatraPDF.FlatAppearance.BorderSize = 0
        Me.Chk_SumatraPDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SumatraPDF.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SumatraPDF.ForeColor = System.Drawing.Color.Black
        Me.Chk_SumatraPDF.Location = New System.Drawing.Point(15, 1979)
        Me.Chk_SumatraPDF.Name = "Chk_SumatraPDF"
        Me.Chk_SumatraPDF.Size = New System.Drawing.Size(99, 22)
        Me.Chk_SumatraPDF.TabIndex = 669
        Me.Chk_SumatraPDF.Tag = "MediaTools"
        Me.Chk_SumatraPDF.Text = "SumatraPDF"
        Me.Chk_SumatraPDF.UseVisualStyleBackColor = True
        '
        'Chk_TeamSpeak
        '
        Me.Chk_TeamSpeak.AutoSize = True
        Me.Chk_TeamSpeak.FlatAppearance.BorderSize = 0
        Me.Chk_TeamSpeak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_TeamSpeak.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TeamSpeak.ForeColor = System.Drawing.Color.Black
        Me.Chk_TeamSpeak.Location = New System.Drawing.Point(15, 2116)
        Me.Chk_TeamSpeak.Name = "Chk_TeamSpeak"
        Me.Chk_TeamSpeak.Size = New System.Drawing.Size(104, 22)
        Me.Chk_TeamSpeak.TabIndex = 668
        Me.Chk_TeamSpeak.Tag = "Messaging"
        Me.Chk_TeamSpeak.Text = "TeamSpeak 3"
        Me.Chk_TeamSpeak.UseVisualStyleBackColor = True
        '
        'Chk_ClassicShell
        '
        Me.Chk_ClassicShell.AutoSize = True
        Me.Chk_ClassicShell.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_ClassicShell.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_ClassicShell.ForeColor = System.Drawing.Color.Black
        Me.Chk_ClassicShell.Location = New System.Drawing.Point(15, 1056)
        Me.Chk_ClassicShell.Name = "Chk_ClassicShell"
        Me.Chk_ClassicShell.Size = New System.Drawing.Size(99, 22)
        Me.Chk_ClassicShell.TabIndex = 667
        Me.Chk_ClassicShell.Tag = "Utilities"
        Me.Chk_ClassicShell.Text = "Classic Shell"
        Me.Chk_ClassicShell.UseVisualStyleBackColor = True
        '
        'Chk_MalwareBytesAntiExploit
        '
        Me.Chk_MalwareBytesAntiExploit.AutoSize = True
        Me.Chk_MalwareBytesAntiExploit.FlatAppearance.BorderSize = 0
        Me.Chk_MalwareBytesAntiExploit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MalwareBytesAntiExploit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MalwareBytesAntiExploit.ForeColor = System.Drawing.Color.Black
        Me.Chk_MalwareBytesAntiExploit.Location = New System.Drawing.Point(15, 3085)
        Me.Chk_MalwareBytesAntiExploit.Name = "Chk_MalwareBytesAntiExploit"
        Me.Chk_MalwareBytesAntiExploit.Size = New System.Drawing.Size(131, 22)
        Me.Chk_MalwareBytesAntiExploit.TabIndex = 666
        Me.Chk_MalwareBytesAntiExploit.Tag = "Security"
        Me.Chk_MalwareBytesAntiExploit.Text = "Malwarebytes AE"
        Me.Chk_MalwareBytesAntiExploit.UseVisualStyleBackColor = True
        '
        'Chk_Unchecky
        '
        Me.Chk_Unchecky.AutoSize = True
        Me.Chk_Unchecky.FlatAppearance.BorderSize = 0
        Me.Chk_Unchecky.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Unchecky.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Unchecky.ForeColor = System.Drawing.Color.Black
        Me.Chk_Unchecky.Location = New System.Drawing.Point(15, 1476)
        Me.Chk_Unchecky.Name = "Chk_Unchecky"
        Me.Chk_Unchecky.Size = New System.Drawing.Size(83, 22)
        Me.Chk_Unchecky.TabIndex = 665
        Me.Chk_Unchecky.Tag = "Utilities"
        Me.Chk_Unchecky.Text = "Unchecky"
        Me.Chk_Unchecky.UseVisualStyleBackColor = True
        '
        'Chk_StartupDelayer
        '
        Me.Chk_StartupDelayer.AutoSize = True
        Me.Chk_StartupDelayer.FlatAppearance.BorderSize = 0
        Me.Chk_StartupDelayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_StartupDelayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_StartupDelayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_StartupDelayer.Location = New System.Drawing.Point(15, 1420)
        Me.Chk_StartupDelayer.Name = "Chk_StartupDelayer"
        Me.Chk_StartupDelayer.Size = New System.Drawing.Size(120, 22)
        Me.Chk_StartupDelayer.TabIndex = 664
        Me.Chk_StartupDelayer.Tag = "Utilities"
        Me.Chk_StartupDelayer.Text = "Startup Delayer"
        Me.Chk_StartupDelayer.UseVisualStyleBackColor = True
        '
        'Chk_autohotkey
        '
        Me.Chk_autohotkey.AutoSize = True
        Me.Chk_autohotkey.FlatAppearance.BorderSize = 0
        Me.Chk_autohotkey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_autohotkey.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_autohotkey.ForeColor = System.Drawing.Color.Black
        Me.Chk_autohotkey.Location = New System.Drawing.Point(15, 1000)
        Me.Chk_autohotkey.Name = "Chk_autohotkey"
        Me.Chk_autohotkey.Size = New System.Drawing.Size(98, 22)
        Me.Chk_autohotkey.TabIndex = 663
        Me.Chk_autohotkey.Tag = "Utilities"
        Me.Chk_autohotkey.Text = "AutoHotkey"
        Me.Chk_autohotkey.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Media
        Me.PictureBox8.Location = New System.Drawing.Point(3, 476)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox8.TabIndex = 579
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Utilities
        Me.PictureBox3.Location = New System.Drawing.Point(3, 944)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox3.TabIndex = 532
        Me.PictureBox3.TabStop = False
        '
        'Chk_AppleiTunes
        '
        Me.Chk_AppleiTunes.AutoSize = True
        Me.Chk_AppleiTunes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AppleiTunes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AppleiTunes.ForeColor = System.Drawing.Color.Black
        Me.Chk_AppleiTunes.Location = New System.Drawing.Point(15, 613)
        Me.Chk_AppleiTunes.Name = "Chk_AppleiTunes"
        Me.Chk_AppleiTunes.Size = New System.Drawing.Size(64, 22)
        Me.Chk_AppleiTunes.TabIndex = 555
        Me.Chk_AppleiTunes.Tag = "Multimedia"
        Me.Chk_AppleiTunes.Text = "iTunes"
        Me.Chk_AppleiTunes.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Browser
        Me.PictureBox6.Location = New System.Drawing.Point(3, 314)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox6.TabIndex = 621
        Me.PictureBox6.TabStop = False
        '
        'Chk_AnyVideoConverter
        '
        Me.Chk_AnyVideoConverter.AutoSize = True
        Me.Chk_AnyVideoConverter.FlatAppearance.BorderSize = 0
        Me.Chk_AnyVideoConverter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AnyVideoConverter.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AnyVideoConverter.ForeColor = System.Drawing.Color.Black
        Me.Chk_AnyVideoConverter.Location = New System.Drawing.Point(15, 504)
        Me.Chk_AnyVideoConverter.Name = "Chk_AnyVideoConverter"
        Me.Chk_AnyVideoConverter.Size = New System.Drawing.Size(153, 22)
        Me.Chk_AnyVideoConverter.TabIndex = 661
        Me.Chk_AnyVideoConverter.Tag = "Multimedia"
        Me.Chk_AnyVideoConverter.Text = "Any Video Converter"
        Me.Chk_AnyVideoConverter.UseVisualStyleBackColor = True
        '
        'Chk_Safari
        '
        Me.Chk_Safari.AutoSize = True
        Me.Chk_Safari.FlatAppearance.BorderSize = 0
        Me.Chk_Safari.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Safari.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Safari.ForeColor = System.Drawing.Color.Black
        Me.Chk_Safari.Location = New System.Drawing.Point(15, 452)
        Me.Chk_Safari.Name = "Chk_Safari"
        Me.Chk_Safari.Size = New System.Drawing.Size(59, 22)
        Me.Chk_Safari.TabIndex = 622
        Me.Chk_Safari.Tag = "Browsers"
        Me.Chk_Safari.Text = "Safari"
        Me.Chk_Safari.UseVisualStyleBackColor = True
        '
        'Chk_Klite
        '
        Me.Chk_Klite.AutoSize = True
        Me.Chk_Klite.FlatAppearance.BorderSize = 0
        Me.Chk_Klite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Klite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Klite.ForeColor = System.Drawing.Color.Black
        Me.Chk_Klite.Location = New System.Drawing.Point(15, 667)
        Me.Chk_Klite.Name = "Chk_Klite"
        Me.Chk_Klite.Size = New System.Drawing.Size(53, 22)
        Me.Chk_Klite.TabIndex = 554
        Me.Chk_Klite.Tag = "Multimedia"
        Me.Chk_Klite.Text = "Klite"
        Me.Chk_Klite.UseVisualStyleBackColor = True
        '
        'Chk_SUPERAntiSpyware
        '
        Me.Chk_SUPERAntiSpyware.AutoSize = True
        Me.Chk_SUPERAntiSpyware.FlatAppearance.BorderSize = 0
        Me.Chk_SUPERAntiSpyware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SUPERAntiSpyware.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SUPERAntiSpyware.ForeColor = System.Drawing.Color.Black
        Me.Chk_SUPERAntiSpyware.Location = New System.Drawing.Point(15, 3197)
        Me.Chk_SUPERAntiSpyware.Name = "Chk_SUPERAntiSpyware"
        Me.Chk_SUPERAntiSpyware.Size = New System.Drawing.Size(141, 22)
        Me.Chk_SUPERAntiSpyware.TabIndex = 662
        Me.Chk_SUPERAntiSpyware.Tag = "Security"
        Me.Chk_SUPERAntiSpyware.Text = "SUPERAntiSpyware"
        Me.Chk_SUPERAntiSpyware.UseVisualStyleBackColor = True
        '
        'MultimediaLabel
        '
        Me.MultimediaLabel.AutoSize = True
        Me.MultimediaLabel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultimediaLabel.ForeColor = System.Drawing.Color.Black
        Me.MultimediaLabel.Location = New System.Drawing.Point(29, 479)
        Me.MultimediaLabel.Name = "MultimediaLabel"
        Me.MultimediaLabel.Size = New System.Drawing.Size(85, 18)
        Me.MultimediaLabel.TabIndex = 578
        Me.MultimediaLabel.Text = "Multimedia:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(29, 317)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 18)
        Me.Label8.TabIndex = 620
        Me.Label8.Text = "Browsers:"
        '
        'Chk_Audacity
        '
        Me.Chk_Audacity.AutoSize = True
        Me.Chk_Audacity.FlatAppearance.BorderSize = 0
        Me.Chk_Audacity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Audacity.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Audacity.ForeColor = System.Drawing.Color.Black
        Me.Chk_Audacity.Location = New System.Drawing.Point(15, 532)
        Me.Chk_Audacity.Name = "Chk_Audacity"
        Me.Chk_Audacity.Size = New System.Drawing.Size(78, 22)
        Me.Chk_Audacity.TabIndex = 580
        Me.Chk_Audacity.Tag = "Multimedia"
        Me.Chk_Audacity.Text = "Audacity"
        Me.Chk_Audacity.UseVisualStyleBackColor = True
        '
        'Chk_PeaZip
        '
        Me.Chk_PeaZip.AutoSize = True
        Me.Chk_PeaZip.FlatAppearance.BorderSize = 0
        Me.Chk_PeaZip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_PeaZip.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PeaZip.ForeColor = System.Drawing.Color.Black
        Me.Chk_PeaZip.Location = New System.Drawing.Point(15, 1280)
        Me.Chk_PeaZip.Name = "Chk_PeaZip"
        Me.Chk_PeaZip.Size = New System.Drawing.Size(66, 22)
        Me.Chk_PeaZip.TabIndex = 657
        Me.Chk_PeaZip.Tag = "Utilities"
        Me.Chk_PeaZip.Text = "PeaZip"
        Me.Chk_PeaZip.UseVisualStyleBackColor = True
        '
        'Chk_OracleJava8x64
        '
        Me.Chk_OracleJava8x64.AutoSize = True
        Me.Chk_OracleJava8x64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OracleJava8x64.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OracleJava8x64.ForeColor = System.Drawing.Color.Black
        Me.Chk_OracleJava8x64.Location = New System.Drawing.Point(15, 230)
        Me.Chk_OracleJava8x64.Name = "Chk_OracleJava8x64"
        Me.Chk_OracleJava8x64.Size = New System.Drawing.Size(84, 22)
        Me.Chk_OracleJava8x64.TabIndex = 659
        Me.Chk_OracleJava8x64.Tag = "Common"
        Me.Chk_OracleJava8x64.Text = "Java 8 x64"
        Me.Chk_OracleJava8x64.UseVisualStyleBackColor = True
        '
        'Chk_PotPlayer
        '
        Me.Chk_PotPlayer.AutoSize = True
        Me.Chk_PotPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_PotPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_PotPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PotPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_PotPlayer.Location = New System.Drawing.Point(15, 776)
        Me.Chk_PotPlayer.Name = "Chk_PotPlayer"
    End Sub

End Class
