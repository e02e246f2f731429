Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.Chk_Nextcloud.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_mRemoteNG, "Chk_mRemoteNG")
        Me.Chk_mRemoteNG.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_mRemoteNG.FlatAppearance.BorderSize = 0
        Me.Chk_mRemoteNG.ForeColor = System.Drawing.Color.Black
        Me.Chk_mRemoteNG.Name = "Chk_mRemoteNG"
        Me.Chk_mRemoteNG.Tag = "Utilities"
        Me.Chk_mRemoteNG.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_VMwareHC, "Chk_VMwareHC")
        Me.Chk_VMwareHC.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VMwareHC.FlatAppearance.BorderSize = 0
        Me.Chk_VMwareHC.ForeColor = System.Drawing.Color.Black
        Me.Chk_VMwareHC.Name = "Chk_VMwareHC"
        Me.Chk_VMwareHC.Tag = "Sharing"
        Me.Chk_VMwareHC.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_ResilioSync, "Chk_ResilioSync")
        Me.Chk_ResilioSync.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ResilioSync.FlatAppearance.BorderSize = 0
        Me.Chk_ResilioSync.Name = "Chk_ResilioSync"
        Me.Chk_ResilioSync.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_ProcessHacker, "Chk_ProcessHacker")
        Me.Chk_ProcessHacker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ProcessHacker.FlatAppearance.BorderSize = 0
        Me.Chk_ProcessHacker.ForeColor = System.Drawing.Color.Black
        Me.Chk_ProcessHacker.Name = "Chk_ProcessHacker"
        Me.Chk_ProcessHacker.Tag = "Utilities"
        Me.Chk_ProcessHacker.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_PureSync, "Chk_PureSync")
        Me.Chk_PureSync.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PureSync.FlatAppearance.BorderSize = 0
        Me.Chk_PureSync.ForeColor = System.Drawing.Color.Black
        Me.Chk_PureSync.Name = "Chk_PureSync"
        Me.Chk_PureSync.Tag = "Utilities"
        Me.Chk_PureSync.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_Revo, "Chk_Revo")
        Me.Chk_Revo.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Revo.FlatAppearance.BorderSize = 0
        Me.Chk_Revo.ForeColor = System.Drawing.Color.Black
        Me.Chk_Revo.Name = "Chk_Revo"
        Me.Chk_Revo.Tag = "Utilities"
        Me.Chk_Revo.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_SimpleSystemTweaker, "Chk_SimpleSystemTweaker")
        Me.Chk_SimpleSystemTweaker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SimpleSystemTweaker.FlatAppearance.BorderSize = 0
        Me.Chk_SimpleSystemTweaker.ForeColor = System.Drawing.Color.Black
        Me.Chk_SimpleSystemTweaker.Name = "Chk_SimpleSystemTweaker"
        Me.Chk_SimpleSystemTweaker.Tag = "Utilities"
        Me.Chk_SimpleSystemTweaker.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_GlaryUtilities, "Chk_GlaryUtilities")
        Me.Chk_GlaryUtilities.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GlaryUtilities.FlatAppearance.BorderSize = 0
        Me.Chk_GlaryUtilities.ForeColor = System.Drawing.Color.Black
        Me.Chk_GlaryUtilities.Name = "Chk_GlaryUtilities"
        Me.Chk_GlaryUtilities.Tag = "Utilities"
        Me.Chk_GlaryUtilities.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Chk_CCleaner, "Chk_CCleaner")
        Me.Chk_CCleaner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_CCleaner.Name = "Chk_CCleaner"
        Me.Chk_CCleaner.Tag = "Utilities"
        Me.Chk_CCleaner.UseVisualStyleBackColor = True
        Me.BannerPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer))
        resources.ApplyResources(Me.BannerPanel, "BannerPanel")
        Me.BannerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BannerPanel.Controls.Add(Me.PictureBox_Youtube)
        Me.BannerPanel.Controls.Add(Me.PictureBox_Twitter)
        Me.BannerPanel.Controls.Add(Me.PictureBox_Facebook)
        Me.BannerPanel.Controls.Add(Me.UpdatesInstalledText)
        Me.BannerPanel.Controls.Add(Me.UpdatesInstalledIcon)
        Me.BannerPanel.Controls.Add(Me.LblRallaTixVersion)
        Me.BannerPanel.Controls.Add(Me.LblHostname)
        Me.BannerPanel.Controls.Add(Me.LblOsName)
        Me.BannerPanel.Controls.Add(Me.LOGOICON)
        Me.BannerPanel.Controls.Add(Me.Label_Compliance)
        Me.BannerPanel.Controls.Add(Me.UpdatesNeededIcon)
        Me.BannerPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BannerPanel.Name = "BannerPanel"
        '
        'PictureBox_Youtube
        '
        resources.ApplyResources(Me.PictureBox_Youtube, "PictureBox_Youtube")
        Me.PictureBox_Youtube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Youtube.Image = Global.RallaTix.My.Resources.Resources.youtube
        Me.PictureBox_Youtube.Name = "PictureBox_Youtube"
        Me.PictureBox_Youtube.TabStop = False
        '
        'PictureBox_Twitter
        '
        resources.ApplyResources(Me.PictureBox_Twitter, "PictureBox_Twitter")
        Me.PictureBox_Twitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Twitter.Image = Global.RallaTix.My.Resources.Resources.Twitter
        Me.PictureBox_Twitter.Name = "PictureBox_Twitter"
        Me.PictureBox_Twitter.TabStop = False
        '
        'PictureBox_Facebook
        '
        resources.ApplyResources(Me.PictureBox_Facebook, "PictureBox_Facebook")
        Me.PictureBox_Facebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Facebook.Image = Global.RallaTix.My.Resources.Resources.facebook
        Me.PictureBox_Facebook.Name = "PictureBox_Facebook"
        Me.PictureBox_Facebook.TabStop = False
        '
        'UpdatesInstalledText
        '
        resources.ApplyResources(Me.UpdatesInstalledText, "UpdatesInstalledText")
        Me.UpdatesInstalledText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdatesInstalledText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdatesInstalledText.ForeColor = System.Drawing.Color.White
        Me.UpdatesInstalledText.Name = "UpdatesInstalledText"
        '
        'UpdatesInstalledIcon
        '
        resources.ApplyResources(Me.UpdatesInstalledIcon, "UpdatesInstalledIcon")
        Me.UpdatesInstalledIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdatesInstalledIcon.Image = Global.RallaTix.My.Resources.Resources.Good
        Me.UpdatesInstalledIcon.Name = "UpdatesInstalledIcon"
        Me.UpdatesInstalledIcon.TabStop = False
        '
        'LblRallaTixVersion
        '
        resources.ApplyResources(Me.LblRallaTixVersion, "LblRallaTixVersion")
        Me.LblRallaTixVersion.BackColor = System.Drawing.Color.Transparent
        Me.LblRallaTixVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRallaTixVersion.ForeColor = System.Drawing.Color.White
        Me.LblRallaTixVersion.Name = "LblRallaTixVersion"
        '
        'LblHostname
        '
        resources.ApplyResources(Me.LblHostname, "LblHostname")
        Me.LblHostname.BackColor = System.Drawing.Color.Transparent
        Me.LblHostname.ForeColor = System.Drawing.Color.White
        Me.LblHostname.Name = "LblHostname"
        '
        'LblOsName
        '
        resources.ApplyResources(Me.LblOsName, "LblOsName")
        Me.LblOsName.BackColor = System.Drawing.Color.Transparent
        Me.LblOsName.ForeColor = System.Drawing.Color.White
        Me.LblOsName.Name = "LblOsName"
        '
        'LOGOICON
        '
        Me.LOGOICON.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.LOGOICON, "LOGOICON")
        Me.LOGOICON.Name = "LOGOICON"
        Me.LOGOICON.TabStop = False
        '
        'Label_Compliance
        '
        resources.ApplyResources(Me.Label_Compliance, "Label_Compliance")
        Me.Label_Compliance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Compliance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_Compliance.ForeColor = System.Drawing.Color.White
        Me.Label_Compliance.Name = "Label_Compliance"
        '
        'UpdatesNeededIcon
        '
        resources.ApplyResources(Me.UpdatesNeededIcon, "UpdatesNeededIcon")
        Me.UpdatesNeededIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdatesNeededIcon.Image = Global.RallaTix.My.Resources.Resources.Good
        Me.UpdatesNeededIcon.Name = "UpdatesNeededIcon"
        Me.UpdatesNeededIcon.TabStop = False
        '
        'Chk_IObitUninstaller
        '
        resources.ApplyResources(Me.Chk_IObitUninstaller, "Chk_IObitUninstaller")
        Me.Chk_IObitUninstaller.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_IObitUninstaller.FlatAppearance.BorderSize = 0
        Me.Chk_IObitUninstaller.ForeColor = System.Drawing.Color.Black
        Me.Chk_IObitUninstaller.Name = "Chk_IObitUninstaller"
        Me.Chk_IObitUninstaller.Tag = "Utilities"
        Me.Chk_IObitUninstaller.UseVisualStyleBackColor = True
        '
        'Chk_SmartDefrag
        '
        resources.ApplyResources(Me.Chk_SmartDefrag, "Chk_SmartDefrag")
        Me.Chk_SmartDefrag.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SmartDefrag.FlatAppearance.BorderSize = 0
        Me.Chk_SmartDefrag.ForeColor = System.Drawing.Color.Black
        Me.Chk_SmartDefrag.Name = "Chk_SmartDefrag"
        Me.Chk_SmartDefrag.Tag = "Utilities"
        Me.Chk_SmartDefrag.UseVisualStyleBackColor = True
        '
        'Chk_Vivaldi
        '
        Me.Chk_Vivaldi.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Vivaldi.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_Vivaldi, "Chk_Vivaldi")
        Me.Chk_Vivaldi.ForeColor = System.Drawing.Color.Black
        Me.Chk_Vivaldi.Name = "Chk_Vivaldi"
        Me.Chk_Vivaldi.Tag = "Browsers"
        Me.Chk_Vivaldi.UseVisualStyleBackColor = True
        '
        'Chk_GoogleChrome
        '
        Me.Chk_GoogleChrome.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_GoogleChrome, "Chk_GoogleChrome")
        Me.Chk_GoogleChrome.ForeColor = System.Drawing.Color.Black
        Me.Chk_GoogleChrome.Name = "Chk_GoogleChrome"
        Me.Chk_GoogleChrome.Tag = "Browsers"
        Me.Chk_GoogleChrome.UseVisualStyleBackColor = True
        '
        'Chk_ProtonVPN
        '
        resources.ApplyResources(Me.Chk_ProtonVPN, "Chk_ProtonVPN")
        Me.Chk_ProtonVPN.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ProtonVPN.FlatAppearance.BorderSize = 0
        Me.Chk_ProtonVPN.ForeColor = System.Drawing.Color.Black
        Me.Chk_ProtonVPN.Name = "Chk_ProtonVPN"
        Me.Chk_ProtonVPN.Tag = "Utilities"
        Me.Chk_ProtonVPN.UseVisualStyleBackColor = True
        '
        'Chk_Bandizip
        '
        resources.ApplyResources(Me.Chk_Bandizip, "Chk_Bandizip")
        Me.Chk_Bandizip.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Bandizip.FlatAppearance.BorderSize = 0
        Me.Chk_Bandizip.ForeColor = System.Drawing.Color.Black
        Me.Chk_Bandizip.Name = "Chk_Bandizip"
        Me.Chk_Bandizip.Tag = "Utilities"
        Me.Chk_Bandizip.UseVisualStyleBackColor = True
        '
        'Chk_Maxthon
        '
        Me.Chk_Maxthon.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_Maxthon, "Chk_Maxthon")
        Me.Chk_Maxthon.ForeColor = System.Drawing.Color.Black
        Me.Chk_Maxthon.Name = "Chk_Maxthon"
        Me.Chk_Maxthon.Tag = "Browsers"
        Me.Chk_Maxthon.UseVisualStyleBackColor = True
        '
        'Chk_SUMo
        '
        resources.ApplyResources(Me.Chk_SUMo, "Chk_SUMo")
        Me.Chk_SUMo.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SUMo.FlatAppearance.BorderSize = 0
        Me.Chk_SUMo.ForeColor = System.Drawing.Color.Black
        Me.Chk_SUMo.Name = "Chk_SUMo"
        Me.Chk_SUMo.Tag = "Utilities"
        Me.Chk_SUMo.UseVisualStyleBackColor = True
        '
        'Chk_DoNotSpy10
        '
        resources.ApplyResources(Me.Chk_DoNotSpy10, "Chk_DoNotSpy10")
        Me.Chk_DoNotSpy10.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_DoNotSpy10.FlatAppearance.BorderSize = 0
        Me.Chk_DoNotSpy10.ForeColor = System.Drawing.Color.Black
        Me.Chk_DoNotSpy10.Name = "Chk_DoNotSpy10"
        Me.Chk_DoNotSpy10.Tag = "Utilities"
        Me.Chk_DoNotSpy10.UseVisualStyleBackColor = True
        '
        'Chk_Eraser
        '
        resources.ApplyResources(Me.Chk_Eraser, "Chk_Eraser")
        Me.Chk_Eraser.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Eraser.FlatAppearance.BorderSize = 0
        Me.Chk_Eraser.ForeColor = System.Drawing.Color.Black
        Me.Chk_Eraser.Name = "Chk_Eraser"
        Me.Chk_Eraser.Tag = "Utilities"
        Me.Chk_Eraser.UseVisualStyleBackColor = True
        '
        'Chk_BOINC
        '
        resources.ApplyResources(Me.Chk_BOINC, "Chk_BOINC")
        Me.Chk_BOINC.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_BOINC.FlatAppearance.BorderSize = 0
        Me.Chk_BOINC.ForeColor = System.Drawing.Color.Black
        Me.Chk_BOINC.Name = "Chk_BOINC"
        Me.Chk_BOINC.Tag = "Utilities"
        Me.Chk_BOINC.UseVisualStyleBackColor = True
        '
        'Chk_HostsMan
        '
        resources.ApplyResources(Me.Chk_HostsMan, "Chk_HostsMan")
        Me.Chk_HostsMan.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HostsMan.FlatAppearance.BorderSize = 0
        Me.Chk_HostsMan.ForeColor = System.Drawing.Color.Black
        Me.Chk_HostsMan.Name = "Chk_HostsMan"
        Me.Chk_HostsMan.Tag = "Utilities"
        Me.Chk_HostsMan.UseVisualStyleBackColor = True
        '
        'Chk_PrivaZer
        '
        resources.ApplyResources(Me.Chk_PrivaZer, "Chk_PrivaZer")
        Me.Chk_PrivaZer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PrivaZer.FlatAppearance.BorderSize = 0
        Me.Chk_PrivaZer.ForeColor = System.Drawing.Color.Black
        Me.Chk_PrivaZer.Name = "Chk_PrivaZer"
        Me.Chk_PrivaZer.Tag = "Utilities"
        Me.Chk_PrivaZer.UseVisualStyleBackColor = True
        '
        'Chk_OpenVPN
        '
        resources.ApplyResources(Me.Chk_OpenVPN, "Chk_OpenVPN")
        Me.Chk_OpenVPN.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OpenVPN.FlatAppearance.BorderSize = 0
        Me.Chk_OpenVPN.ForeColor = System.Drawing.Color.Black
        Me.Chk_OpenVPN.Name = "Chk_OpenVPN"
        Me.Chk_OpenVPN.Tag = "Utilities"
        Me.Chk_OpenVPN.UseVisualStyleBackColor = True
        '
        'Chk_NVDAScreenReader
        '
        resources.ApplyResources(Me.Chk_NVDAScreenReader, "Chk_NVDAScreenReader")
        Me.Chk_NVDAScreenReader.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_NVDAScreenReader.FlatAppearance.BorderSize = 0
        Me.Chk_NVDAScreenReader.ForeColor = System.Drawing.Color.Black
        Me.Chk_NVDAScreenReader.Name = "Chk_NVDAScreenReader"
        Me.Chk_NVDAScreenReader.Tag = "Utilities"
        Me.Chk_NVDAScreenReader.UseVisualStyleBackColor = True
        '
        'Chk_AngryIPScanner
        '
        resources.ApplyResources(Me.Chk_AngryIPScanner, "Chk_AngryIPScanner")
        Me.Chk_AngryIPScanner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AngryIPScanner.FlatAppearance.BorderSize = 0
        Me.Chk_AngryIPScanner.ForeColor = System.Drawing.Color.Black
        Me.Chk_AngryIPScanner.Name = "Chk_AngryIPScanner"
        Me.Chk_AngryIPScanner.Tag = "Utilities"
        Me.Chk_AngryIPScanner.UseVisualStyleBackColor = True
        '
        'Chk_AdvancedIPScanner
        '
        resources.ApplyResources(Me.Chk_AdvancedIPScanner, "Chk_AdvancedIPScanner")
        Me.Chk_AdvancedIPScanner.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AdvancedIPScanner.FlatAppearance.BorderSize = 0
        Me.Chk_AdvancedIPScanner.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdvancedIPScanner.Name = "Chk_AdvancedIPScanner"
        Me.Chk_AdvancedIPScanner.Tag = "Utilities"
        Me.Chk_AdvancedIPScanner.UseVisualStyleBackColor = True
        '
        'Chk_MozillaFirefoxESR
        '
        Me.Chk_MozillaFirefoxESR.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_MozillaFirefoxESR, "Chk_MozillaFirefoxESR")
        Me.Chk_MozillaFirefoxESR.ForeColor = System.Drawing.Color.Black
        Me.Chk_MozillaFirefoxESR.Name = "Chk_MozillaFirefoxESR"
        Me.Chk_MozillaFirefoxESR.Tag = "Browsers"
        Me.Chk_MozillaFirefoxESR.UseVisualStyleBackColor = True
        '
        'Chk_PrivacyEraser
        '
        resources.ApplyResources(Me.Chk_PrivacyEraser, "Chk_PrivacyEraser")
        Me.Chk_PrivacyEraser.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PrivacyEraser.FlatAppearance.BorderSize = 0
        Me.Chk_PrivacyEraser.ForeColor = System.Drawing.Color.Black
        Me.Chk_PrivacyEraser.Name = "Chk_PrivacyEraser"
        Me.Chk_PrivacyEraser.Tag = "Utilities"
        Me.Chk_PrivacyEraser.UseVisualStyleBackColor = True
        '
        'Chk_Fiddler
        '
        resources.ApplyResources(Me.Chk_Fiddler, "Chk_Fiddler")
        Me.Chk_Fiddler.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Fiddler.FlatAppearance.BorderSize = 0
        Me.Chk_Fiddler.ForeColor = System.Drawing.Color.Black
        Me.Chk_Fiddler.Name = "Chk_Fiddler"
        Me.Chk_Fiddler.Tag = "Utilities"
        Me.Chk_Fiddler.UseVisualStyleBackColor = True
        '
        'Chk_AmazonMusic
        '
        resources.ApplyResources(Me.Chk_AmazonMusic, "Chk_AmazonMusic")
        Me.Chk_AmazonMusic.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AmazonMusic.FlatAppearance.BorderSize = 0
        Me.Chk_AmazonMusic.ForeColor = System.Drawing.Color.Black
        Me.Chk_AmazonMusic.Name = "Chk_AmazonMusic"
        Me.Chk_AmazonMusic.Tag = "Multimedia"
        Me.Chk_AmazonMusic.UseVisualStyleBackColor = True
        '
        'Chk_MusicBee
        '
        resources.ApplyResources(Me.Chk_MusicBee, "Chk_MusicBee")
        Me.Chk_MusicBee.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MusicBee.FlatAppearance.BorderSize = 0
        Me.Chk_MusicBee.ForeColor = System.Drawing.Color.Black
        Me.Chk_MusicBee.Name = "Chk_MusicBee"
        Me.Chk_MusicBee.Tag = "Multimedia"
        Me.Chk_MusicBee.UseVisualStyleBackColor = True
        '
        'Chk_LogitechSetPoint
        '
        resources.ApplyResources(Me.Chk_LogitechSetPoint, "Chk_LogitechSetPoint")
        Me.Chk_LogitechSetPoint.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_LogitechSetPoint.FlatAppearance.BorderSize = 0
        Me.Chk_LogitechSetPoint.ForeColor = System.Drawing.Color.Black
        Me.Chk_LogitechSetPoint.Name = "Chk_LogitechSetPoint"
        Me.Chk_LogitechSetPoint.Tag = "Utilities"
        Me.Chk_LogitechSetPoint.UseVisualStyleBackColor = True
        '
        'Chk_AdvancedSystemCare
        '
        resources.ApplyResources(Me.Chk_AdvancedSystemCare, "Chk_AdvancedSystemCare")
        Me.Chk_AdvancedSystemCare.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AdvancedSystemCare.FlatAppearance.BorderSize = 0
        Me.Chk_AdvancedSystemCare.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdvancedSystemCare.Name = "Chk_AdvancedSystemCare"
        Me.Chk_AdvancedSystemCare.Tag = "Utilities"
        Me.Chk_AdvancedSystemCare.UseVisualStyleBackColor = True
        '
        'Chk_MultiCommander
        '
        resources.ApplyResources(Me.Chk_MultiCommander, "Chk_MultiCommander")
        Me.Chk_MultiCommander.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MultiCommander.FlatAppearance.BorderSize = 0
        Me.Chk_MultiCommander.ForeColor = System.Drawing.Color.Black
        Me.Chk_MultiCommander.Name = "Chk_MultiCommander"
        Me.Chk_MultiCommander.Tag = "Utilities"
        Me.Chk_MultiCommander.UseVisualStyleBackColor = True
        '
        'Chk_CopyHandler
        '
        resources.ApplyResources(Me.Chk_CopyHandler, "Chk_CopyHandler")
        Me.Chk_CopyHandler.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CopyHandler.FlatAppearance.BorderSize = 0
        Me.Chk_CopyHandler.ForeColor = System.Drawing.Color.Black
        Me.Chk_CopyHandler.Name = "Chk_CopyHandler"
        Me.Chk_CopyHandler.Tag = "Utilities"
        Me.Chk_CopyHandler.UseVisualStyleBackColor = True
        '
        'Chk_Greenshot
        '
        resources.ApplyResources(Me.Chk_Greenshot, "Chk_Greenshot")
        Me.Chk_Greenshot.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Greenshot.FlatAppearance.BorderSize = 0
        Me.Chk_Greenshot.ForeColor = System.Drawing.Color.Black
        Me.Chk_Greenshot.Name = "Chk_Greenshot"
        Me.Chk_Greenshot.Tag = "Utilities"
        Me.Chk_Greenshot.UseVisualStyleBackColor = True
        '
        'Chk_MediaMonkey
        '
        resources.ApplyResources(Me.Chk_MediaMonkey, "Chk_MediaMonkey")
        Me.Chk_MediaMonkey.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MediaMonkey.FlatAppearance.BorderSize = 0
        Me.Chk_MediaMonkey.ForeColor = System.Drawing.Color.Black
        Me.Chk_MediaMonkey.Name = "Chk_MediaMonkey"
        Me.Chk_MediaMonkey.Tag = "Multimedia"
        Me.Chk_MediaMonkey.UseVisualStyleBackColor = True
        '
        'Chk_StereoscopicPlayer
        '
        resources.ApplyResources(Me.Chk_StereoscopicPlayer, "Chk_StereoscopicPlayer")
        Me.Chk_StereoscopicPlayer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_StereoscopicPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_StereoscopicPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_StereoscopicPlayer.Name = "Chk_StereoscopicPlayer"
        Me.Chk_StereoscopicPlayer.Tag = "Multimedia"
        Me.Chk_StereoscopicPlayer.UseVisualStyleBackColor = True
        '
        'Chk_PicPick
        '
        resources.ApplyResources(Me.Chk_PicPick, "Chk_PicPick")
        Me.Chk_PicPick.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PicPick.FlatAppearance.BorderSize = 0
        Me.Chk_PicPick.ForeColor = System.Drawing.Color.Black
        Me.Chk_PicPick.Name = "Chk_PicPick"
        Me.Chk_PicPick.Tag = "Utilities"
        Me.Chk_PicPick.UseVisualStyleBackColor = True
        '
        'Chk_HashTab
        '
        resources.ApplyResources(Me.Chk_HashTab, "Chk_HashTab")
        Me.Chk_HashTab.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HashTab.FlatAppearance.BorderSize = 0
        Me.Chk_HashTab.ForeColor = System.Drawing.Color.Black
        Me.Chk_HashTab.Name = "Chk_HashTab"
        Me.Chk_HashTab.Tag = "Utilities"
        Me.Chk_HashTab.UseVisualStyleBackColor = True
        '
        'Chk_SoftOrganizer
        '
        resources.ApplyResources(Me.Chk_SoftOrganizer, "Chk_SoftOrganizer")
        Me.Chk_SoftOrganizer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SoftOrganizer.FlatAppearance.BorderSize = 0
        Me.Chk_SoftOrganizer.ForeColor = System.Drawing.Color.Black
        Me.Chk_SoftOrganizer.Name = "Chk_SoftOrganizer"
        Me.Chk_SoftOrganizer.Tag = "Utilities"
        Me.Chk_SoftOrganizer.UseVisualStyleBackColor = True
        '
        'Chk_RegistryLife
        '
        resources.ApplyResources(Me.Chk_RegistryLife, "Chk_RegistryLife")
        Me.Chk_RegistryLife.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_RegistryLife.FlatAppearance.BorderSize = 0
        Me.Chk_RegistryLife.ForeColor = System.Drawing.Color.Black
        Me.Chk_RegistryLife.Name = "Chk_RegistryLife"
        Me.Chk_RegistryLife.Tag = "Utilities"
        Me.Chk_RegistryLife.UseVisualStyleBackColor = True
        '
        'Chk_RegOrganizer
        '
        resources.ApplyResources(Me.Chk_RegOrganizer, "Chk_RegOrganizer")
        Me.Chk_RegOrganizer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_RegOrganizer.FlatAppearance.BorderSize = 0
        Me.Chk_RegOrganizer.ForeColor = System.Drawing.Color.Black
        Me.Chk_RegOrganizer.Name = "Chk_RegOrganizer"
        Me.Chk_RegOrganizer.Tag = "Utilities"
        Me.Chk_RegOrganizer.UseVisualStyleBackColor = True
        '
        'Chk_AutoRunOrganizer
        '
        resources.ApplyResources(Me.Chk_AutoRunOrganizer, "Chk_AutoRunOrganizer")
        Me.Chk_AutoRunOrganizer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AutoRunOrganizer.FlatAppearance.BorderSize = 0
        Me.Chk_AutoRunOrganizer.ForeColor = System.Drawing.Color.Black
        Me.Chk_AutoRunOrganizer.Name = "Chk_AutoRunOrganizer"
        Me.Chk_AutoRunOrganizer.Tag = "Utilities"
        Me.Chk_AutoRunOrganizer.UseVisualStyleBackColor = True
        '
        'Chk_SFXMaker
        '
        resources.ApplyResources(Me.Chk_SFXMaker, "Chk_SFXMaker")
        Me.Chk_SFXMaker.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SFXMaker.FlatAppearance.BorderSize = 0
        Me.Chk_SFXMaker.ForeColor = System.Drawing.Color.Black
        Me.Chk_SFXMaker.Name = "Chk_SFXMaker"
        Me.Chk_SFXMaker.Tag = "Utilities"
        Me.Chk_SFXMaker.UseVisualStyleBackColor = True
        '
        'Chk_8GadgetPack
        '
        resources.ApplyResources(Me.Chk_8GadgetPack, "Chk_8GadgetPack")
        Me.Chk_8GadgetPack.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_8GadgetPack.FlatAppearance.BorderSize = 0
        Me.Chk_8GadgetPack.ForeColor = System.Drawing.Color.Black
        Me.Chk_8GadgetPack.Name = "Chk_8GadgetPack"
        Me.Chk_8GadgetPack.Tag = "Utilities"
        Me.Chk_8GadgetPack.UseVisualStyleBackColor = True
        '
        'Chk_AIMP
        '
        Me.Chk_AIMP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_AIMP.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_AIMP, "Chk_AIMP")
        Me.Chk_AIMP.ForeColor = System.Drawing.Color.Black
        Me.Chk_AIMP.Name = "Chk_AIMP"
        Me.Chk_AIMP.Tag = "Multimedia"
        Me.Chk_AIMP.UseVisualStyleBackColor = True
        '
        'Chk_ProcessLasso
        '
        resources.ApplyResources(Me.Chk_ProcessLasso, "Chk_ProcessLasso")
        Me.Chk_ProcessLasso.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_ProcessLasso.FlatAppearance.BorderSize = 0
        Me.Chk_ProcessLasso.ForeColor = System.Drawing.Color.Black
        Me.Chk_ProcessLasso.Name = "Chk_ProcessLasso"
        Me.Chk_ProcessLasso.Tag = "Utilities"
        Me.Chk_ProcessLasso.UseVisualStyleBackColor = True
        '
        'Chk_PaleMoon
        '
        Me.Chk_PaleMoon.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PaleMoon.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_PaleMoon, "Chk_PaleMoon")
        Me.Chk_PaleMoon.ForeColor = System.Drawing.Color.Black
        Me.Chk_PaleMoon.Name = "Chk_PaleMoon"
        Me.Chk_PaleMoon.Tag = "Browsers"
        Me.Chk_PaleMoon.UseVisualStyleBackColor = True
        '
        'Chk_Waterfox
        '
        Me.Chk_Waterfox.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Waterfox.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_Waterfox, "Chk_Waterfox")
        Me.Chk_Waterfox.ForeColor = System.Drawing.Color.Black
        Me.Chk_Waterfox.Name = "Chk_Waterfox"
        Me.Chk_Waterfox.Tag = "Browsers"
        Me.Chk_Waterfox.UseVisualStyleBackColor = True
        '
        'Chk_CamStudio
        '
        resources.ApplyResources(Me.Chk_CamStudio, "Chk_CamStudio")
        Me.Chk_CamStudio.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_CamStudio.ForeColor = System.Drawing.Color.Black
        Me.Chk_CamStudio.Name = "Chk_CamStudio"
        Me.Chk_CamStudio.Tag = "Utilities"
        Me.Chk_CamStudio.UseVisualStyleBackColor = True
        '
        'Chk_GOMPlayer
        '
        resources.ApplyResources(Me.Chk_GOMPlayer, "Chk_GOMPlayer")
        Me.Chk_GOMPlayer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_GOMPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_GOMPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_GOMPlayer.Name = "Chk_GOMPlayer"
        Me.Chk_GOMPlayer.Tag = "Multimedia"
        Me.Chk_GOMPlayer.UseVisualStyleBackColor = True
        '
        'Chk_jetAudioBasic
        '
        resources.ApplyResources(Me.Chk_jetAudioBasic, "Chk_jetAudioBasic")
        Me.Chk_jetAudioBasic.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_jetAudioBasic.ForeColor = System.Drawing.Color.Black
        Me.Chk_jetAudioBasic.Name = "Chk_jetAudioBasic"
        Me.Chk_jetAudioBasic.Tag = "Multimedia"
        Me.Chk_jetAudioBasic.UseVisualStyleBackColor = True
        '
        'Chk_MP3Tag
        '
        resources.ApplyResources(Me.Chk_MP3Tag, "Chk_MP3Tag")
        Me.Chk_MP3Tag.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MP3Tag.FlatAppearance.BorderSize = 0
        Me.Chk_MP3Tag.ForeColor = System.Drawing.Color.Black
        Me.Chk_MP3Tag.Name = "Chk_MP3Tag"
        Me.Chk_MP3Tag.Tag = "Multimedia"
        Me.Chk_MP3Tag.UseVisualStyleBackColor = True
        '
        'Chk_OpenShell
        '
        resources.ApplyResources(Me.Chk_OpenShell, "Chk_OpenShell")
        Me.Chk_OpenShell.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_OpenShell.ForeColor = System.Drawing.Color.Black
        Me.Chk_OpenShell.Name = "Chk_OpenShell"
        Me.Chk_OpenShell.Tag = "Utilities"
        Me.Chk_OpenShell.UseVisualStyleBackColor = True
        '
        'Chk_autohotkey
        '
        resources.ApplyResources(Me.Chk_autohotkey, "Chk_autohotkey")
        Me.Chk_autohotkey.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_autohotkey.FlatAppearance.BorderSize = 0
        Me.Chk_autohotkey.ForeColor = System.Drawing.Color.Black
        Me.Chk_autohotkey.Name = "Chk_autohotkey"
        Me.Chk_autohotkey.Tag = "Utilities"
        Me.Chk_autohotkey.UseVisualStyleBackColor = True
        '
        'Chk_iTunes
        '
        resources.ApplyResources(Me.Chk_iTunes, "Chk_iTunes")
        Me.Chk_iTunes.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_iTunes.ForeColor = System.Drawing.Color.Black
        Me.Chk_iTunes.Name = "Chk_iTunes"
        Me.Chk_iTunes.Tag = "Multimedia"
        Me.Chk_iTunes.UseVisualStyleBackColor = True
        '
        'Chk_Klite
        '
        resources.ApplyResources(Me.Chk_Klite, "Chk_Klite")
        Me.Chk_Klite.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Klite.FlatAppearance.BorderSize = 0
        Me.Chk_Klite.ForeColor = System.Drawing.Color.Black
        Me.Chk_Klite.Name = "Chk_Klite"
        Me.Chk_Klite.Tag = "Multimedia"
        Me.Chk_Klite.UseVisualStyleBackColor = True
        '
        'Chk_Audacity
        '
        resources.ApplyResources(Me.Chk_Audacity, "Chk_Audacity")
        Me.Chk_Audacity.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Audacity.FlatAppearance.BorderSize = 0
        Me.Chk_Audacity.ForeColor = System.Drawing.Color.Black
        Me.Chk_Audacity.Name = "Chk_Audacity"
        Me.Chk_Audacity.Tag = "Multimedia"
        Me.Chk_Audacity.UseVisualStyleBackColor = True
        '
        'Chk_Java8x64
        '
        Me.Chk_Java8x64.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_Java8x64, "Chk_Java8x64")
        Me.Chk_Java8x64.ForeColor = System.Drawing.Color.Black
        Me.Chk_Java8x64.Name = "Chk_Java8x64"
        Me.Chk_Java8x64.Tag = "Common"
        Me.Chk_Java8x64.UseVisualStyleBackColor = True
        '
        'Chk_PotPlayer
        '
        resources.ApplyResources(Me.Chk_PotPlayer, "Chk_PotPlayer")
        Me.Chk_PotPlayer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_PotPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_PotPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_PotPlayer.Name = "Chk_PotPlayer"
        Me.Chk_PotPlayer.Tag = "Multimedia"
        Me.Chk_PotPlayer.UseVisualStyleBackColor = True
        '
        'Chk_Brave
        '
        Me.Chk_Brave.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_Brave, "Chk_Brave")
        Me.Chk_Brave.ForeColor = System.Drawing.Color.Black
        Me.Chk_Brave.Name = "Chk_Brave"
        Me.Chk_Brave.Tag = "Browsers"
        Me.Chk_Brave.UseVisualStyleBackColor = True
        '
        'Chk_Java8x86
        '
        Me.Chk_Java8x86.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_Java8x86, "Chk_Java8x86")
        Me.Chk_Java8x86.ForeColor = System.Drawing.Color.Black
        Me.Chk_Java8x86.Name = "Chk_Java8x86"
        Me.Chk_Java8x86.Tag = "Common"
        Me.Chk_Java8x86.UseVisualStyleBackColor = True
        '
        'Chk_Foobar2000
        '
        resources.ApplyResources(Me.Chk_Foobar2000, "Chk_Foobar2000")
        Me.Chk_Foobar2000.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Foobar2000.FlatAppearance.BorderSize = 0
        Me.Chk_Foobar2000.ForeColor = System.Drawing.Color.Black
        Me.Chk_Foobar2000.Name = "Chk_Foobar2000"
        Me.Chk_Foobar2000.Tag = "Multimedia"
        Me.Chk_Foobar2000.UseVisualStyleBackColor = True
        '
        'Chk_MozillaFirefox
        '
        Me.Chk_MozillaFirefox.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_MozillaFirefox, "Chk_MozillaFirefox")
        Me.Chk_MozillaFirefox.ForeColor = System.Drawing.Color.Black
        Me.Chk_MozillaFirefox.Name = "Chk_MozillaFirefox"
        Me.Chk_MozillaFirefox.Tag = "Browsers"
        Me.Chk_MozillaFirefox.UseVisualStyleBackColor = True
        '
        'Chk_7Zip
        '
        resources.ApplyResources(Me.Chk_7Zip, "Chk_7Zip")
        Me.Chk_7Zip.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_7Zip.FlatAppearance.BorderSize = 0
        Me.Chk_7Zip.ForeColor = System.Drawing.Color.Black
        Me.Chk_7Zip.Name = "Chk_7Zip"
        Me.Chk_7Zip.Tag = "Utilities"
        Me.Chk_7Zip.UseVisualStyleBackColor = True
        '
        'Chk_SMPlayer
        '
        resources.ApplyResources(Me.Chk_SMPlayer, "Chk_SMPlayer")
        Me.Chk_SMPlayer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_SMPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_SMPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_SMPlayer.Name = "Chk_SMPlayer"
        Me.Chk_SMPlayer.Tag = "Multimedia"
        Me.Chk_SMPlayer.UseVisualStyleBackColor = True
        '
        'Chk_HotspotShield
        '
        resources.ApplyResources(Me.Chk_HotspotShield, "Chk_HotspotShield")
        Me.Chk_HotspotShield.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_HotspotShield.FlatAppearance.BorderSize = 0
        Me.Chk_HotspotShield.ForeColor = System.Drawing.Color.Black
        Me.Chk_HotspotShield.Name = "Chk_HotspotShield"
        Me.Chk_HotspotShield.Tag = "Utilities"
        Me.Chk_HotspotShield.UseVisualStyleBackColor = True
        '
        'Chk_Opera
        '
        Me.Chk_Opera.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_Opera.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Chk_Opera, "Chk_Opera")
        Me.Chk_Opera.ForeColor = System.Drawing.Color.Black
        Me.Chk_Opera.Name = "Chk_Opera"
        Me.Chk_Opera.Tag = "Browsers"
        Me.Chk_Opera.UseVisualStyleBackColor = True
        '
        'Chk_MediaInfo
        '
        resources.ApplyResources(Me.Chk_MediaInfo, "Chk_MediaInfo")
        Me.Chk_MediaInfo.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MediaInfo.FlatAppearance.BorderSize = 0
        Me.Chk_MediaInfo.ForeColor = System.Drawing.Color.Black
        Me.Chk_MediaInfo.Name = "Chk_MediaInfo"
        Me.Chk_MediaInfo.Tag = "Multimedia"
        Me.Chk_MediaInfo.UseVisualStyleBackColor = True
        '
        'Chk_WinAMP
        '
        resources.ApplyResources(Me.Chk_WinAMP, "Chk_WinAMP")
        Me.Chk_WinAMP.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_WinAMP.FlatAppearance.BorderSize = 0
        Me.Chk_WinAMP.ForeColor = System.Drawing.Color.Black
        Me.Chk_WinAMP.Name = "Chk_WinAMP"
        Me.Chk_WinAMP.Tag = "Multimedia"
        Me.Chk_WinAMP.UseVisualStyleBackColor = True
        '
        'Chk_MPC
        '
        resources.ApplyResources(Me.Chk_MPC, "Chk_MPC")
        Me.Chk_MPC.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_MPC.FlatAppearance.BorderSize = 0
        Me.Chk_MPC.ForeColor = System.Drawing.Color.Black
        Me.Chk_MPC.Name = "Chk_MPC"
        Me.Chk_MPC.Tag = "Multimedia"
        Me.Chk_MPC.UseVisualStyleBackColor = True
        '
        'Chk_VLCPlayer
        '
        resources.ApplyResources(Me.Chk_VLCPlayer, "Chk_VLCPlayer")
        Me.Chk_VLCPlayer.ContextMenuStrip = Me.AppMenuStip
        Me.Chk_VLCPlayer.FlatAppearance.BorderSize = 0
        Me.Chk_VLCPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_VLCPlayer.Name = "Chk_VLCPlayer"
        Me.Chk_VLCPlayer.Tag = "Multimedia"
        Me.Chk_VLCPlayer.UseVisualStyleBackColor = True
        '
        'Lbl_MainAppsHeader
        '
        Me.Lbl_MainAppsHeader.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Lbl_MainAppsHeader, "Lbl_MainAppsHeader")
        Me.Lbl_MainAppsHeader.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MainAppsHeader.Name = "Lbl_MainAppsHeader"
        '
        'Chk_AdobeAir
        '
        Me.Chk_AdobeAir.ContextMenuStrip = Me.AppMenuStip
        resources.ApplyResources(Me.Chk_AdobeAir, "Chk_AdobeAir")
        Me.Chk_AdobeAir.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeAir.Name = "Chk_AdobeAir"
        Me.Chk_AdobeAir.Tag = "Common"
        Me.Chk_AdobeAir.UseVisualStyleBackColor = True
        '
        'Label_Apps
        '
        Me.Label_Apps.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label_Apps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_Apps, "Label_Apps")
        Me.Label_Apps.ForeColor = System.Drawing.Color.White
        Me.Label_Apps.Name = "Label_Apps"
        '
        'Label_Uninstaller
        '
        Me.Label_Uninstaller.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label_Uninstaller.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_Uninstaller, "Label_Uninstaller")
        Me.Label_Uninstaller.ForeColor = System.Drawing.Color.White
        Me.Label_Uninstaller.Name = "Label_Uninstaller"
        '
        'Label_Options
        '
        Me.Label_Options.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label_Options.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_Options, "Label_Options")
        Me.Label_Options.ForeColor = System.Drawing.Color.White
        Me.Label_Options.Name = "Label_Options"
        '
        'Label_Scheduler
        '
        Me.Label_Scheduler.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label_Scheduler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_Scheduler, "Label_Scheduler")
        Me.Label_Scheduler.ForeColor = System.Drawing.Color.White
        Me.Label_Scheduler.Name = "Label_Scheduler"
        '
        'Panel_MainSoftwareHeader
        '
        Me.Panel_MainSoftwareHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel_MainSoftwareHeader.Controls.Add(Me.ChkBxCollapseMainSoftware)
        Me.Panel_MainSoftwareHeader.Controls.Add(Me.PctBxMainApps)
        Me.Panel_MainSoftwareHeader.Controls.Add(Me.PctBxExpandMainApps)
        Me.Panel_MainSoftwareHeader.Controls.Add(Me.Lbl_MainAppsHeader)
        Me.Panel_MainSoftwareHeader.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Panel_MainSoftwareHeader, "Panel_MainSoftwareHeader")
        Me.Panel_MainSoftwareHeader.Name = "Panel_MainSoftwareHeader"
        '
        'ChkBxCollapseMainSoftware
        '
        resources.ApplyResources(Me.ChkBxCollapseMainSoftware, "ChkBxCollapseMainSoftware")
        Me.ChkBxCollapseMainSoftware.Name = "ChkBxCollapseMainSoftware"
        Me.ChkBxCollapseMainSoftware.ThreeState = True
        Me.ChkBxCollapseMainSoftware.UseVisualStyleBackColor = True
        '
        'PctBxMainApps
        '
        Me.PctBxMainApps.Image = Global.RallaTix.My.Resources.Resources.PluginPuzzleIconHeader
        resources.ApplyResources(Me.PctBxMainApps, "PctBxMainApps")
        Me.PctBxMainApps.Name = "PctBxMainApps"
        Me.PctBxMainApps.TabStop = False
        '
        'PctBxExpandMainApps
        '
        Me.PctBxExpandMainApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PctBxExpandMainApps.Image = Global.RallaTix.My.Resources.Resources.hideup
        resources.ApplyResources(Me.PctBxExpandMainApps, "PctBxExpandMainApps")
        Me.PctBxExpandMainApps.Name = "PctBxExpandMainApps"
        Me.PctBxExpandMainApps.TabStop = False
        '
        'Panel_MainApps
        '
        resources.ApplyResources(Me.Panel_MainApps, "Panel_MainApps")
        Me.Panel_MainApps.BackColor = System.Drawing.Color.White
        Me.Panel_MainApps.Controls.Add(Me.Chk_GOGGalaxy_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NvidiaPhysX_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Uplay)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GOGGalaxy)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NvidiaPhysX)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleEarth_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Uplay_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleEarth)
        Me.Panel_MainApps.Controls.Add(Me.Chk_EAApp_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BitdefenderAR_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Steam)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ImageGlass_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_EAApp)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MyPhoneExplorer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Steam_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_BitdefenderAR)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SonyPC)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Windscribe)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MyPhoneExplorer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_360TotalSecurity_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SonyPC_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AvastAntivirus_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SamsungKies_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SUPERAntiSpyware)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WorldWideTelescope)
        Me.Panel_MainApps.Controls.Add(Me.Chk_360TotalSecurity)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SamsungKies)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AvastAntivirus)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WorldWideTelescope_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ImageGlass)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SUPERAntiSpyware_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Redist2022x86)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AVG_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Blender_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Spybot)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FastStoneImageViewer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AVG)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Zoner)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Spybot_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Blender)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RogueKiller)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FastStoneImageViewer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RogueKiller_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Windscribe_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GlassWire_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Zoner_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GlassWire)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VisualStudioCode)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IObitMalwareFighter_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Gimp_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IObitMalwareFighter)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VNCViewer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Malwarebytes)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Paint)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Malwarebytes_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Redist2022x86_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_KeePass_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Gimp)
        Me.Panel_MainApps.Controls.Add(Me.Chk_KeePass)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VNCViewer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Paint_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Atom_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Inkscape_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VNCServer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LibreCAD)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Redist2022x64)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Inkscape)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VNCServer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LibreCAD_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VisualStudioCode_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IrFanView_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AnyDesk_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_IrFanView)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleDrive_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GoogleDrive)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AnyDesk)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Dropbox_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Redist2022x64_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Dropbox)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Atom)
        Me.Panel_MainApps.Controls.Add(Me.Chk_eMule_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SpeedCrunch)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VMwareHC)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DavMail_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_eMule)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SpeedCrunch_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VMwareHC_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Discord_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Icloud_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GitHubDesktop_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VirtualBox)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Discord)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Icloud)
        Me.Panel_MainApps.Controls.Add(Me.Chk_GitHubDesktop)
        Me.Panel_MainApps.Controls.Add(Me.Chk_VirtualBox_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DavMail)
        Me.Panel_MainApps.Controls.Add(Me.Chk_mRemoteNG_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Freeplane_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeamViewer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Freeplane)
        Me.Panel_MainApps.Controls.Add(Me.Chk_mRemoteNG)
        Me.Panel_MainApps.Controls.Add(Me.Chk_eMClient_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeamViewer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OBSStudio)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Nextcloud_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Wireshark)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ResilioSync)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Brackets_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Nextcloud)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Wireshark_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ResilioSync_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Brackets)
        Me.Panel_MainApps.Controls.Add(Me.Chk_QBTorrent)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinSCP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_QBTorrent_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WhatsApp)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OwnCloud_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinSCP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OwnCloud)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFViewer_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WinDirStat)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CMake_ICO)
        Me.Panel_MainApps.Controls.Add(Me.chk_WinDirStat_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_eMClient)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TortoiseSVN)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OBSStudio_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TortoiseSVN_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CMake)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SanBoxie)
        Me.Panel_MainApps.Controls.Add(Me.Chk_WhatsApp_ICO)
        Me.Panel_MainApps.Controls.Add(Me.CHk_SanBoxie_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DriverEasy_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Frhed_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Codeblocks_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RStudio)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Gpg4win_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Frhed)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MusicBrainzPicard)
        Me.Panel_MainApps.Controls.Add(Me.Chk_RStudio_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Codeblocks)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Git_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Viber)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Putty)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFViewer)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Git)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CoreFTP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Putty_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Gpg4win)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NotePad_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MusicBrainzPicard_ICO)
        Me.Panel_MainApps.Controls.Add(Me.chk_NoteTabLight)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CoreFTP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_NotePad)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Viber_ICO)
        Me.Panel_MainApps.Controls.Add(Me.chk_NoteTabLight_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Zotero_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_EditPadLite_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Thunderbird_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFXChangeEditor_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_EditPadLite)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Telegram)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XMediaRecode_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FileZilla_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Thunderbird)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdobeReader_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_FileZilla)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Telegram_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XMediaRecode)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Mumble_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFXChangeEditor)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeamSpeak)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XnView_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Mumble)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DriverEasy)
        Me.Panel_MainApps.Controls.Add(Me.Chk_TeamSpeak_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XnView)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Pidgin_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CDBurnerXP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MSSkype)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenShot)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Pidgin)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PNotes_ICO)
        Me.Panel_MainApps.Controls.Add(Me.CHk_MSSkype_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XnViewMP_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_AdobeReader)
        Me.Panel_MainApps.Controls.Add(Me.Chk_XnViewMP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PNotes)
        Me.Panel_MainApps.Controls.Add(Me.Chk_OpenShot_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_CDBurnerXP)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Etcher_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MKVToolNix)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Winrar_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_Etcher)
        Me.Panel_MainApps.Controls.Add(Me.Chk_PDFSamBasic)
        Me.Panel_MainApps.Controls.Add(Me.Chk_MKVToolNix_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_DriverBooster)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ExactAudioCopy_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_SumatraPDF_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_LMMS)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ShareX_ICO)
        Me.Panel_MainApps.Controls.Add(Me.Chk_ExactAudioCopy)
    End Sub

End Class
