Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        BTN_Export.Size = New System.Drawing.Size(93, 27)
        BTN_Export.TabIndex = 49
        BTN_Export.Text = "Export"
        BTN_Export.UseVisualStyleBackColor = True
        '
        'Panel_Skip
        '
        Panel_Skip.AutoScroll = True
        Panel_Skip.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Panel_Skip.Controls.Add(SkipWinUAE_Chk)
        Panel_Skip.Controls.Add(SkipTeraCopy_Chk)
        Panel_Skip.Controls.Add(SkipDriverBooster_Chk)
        Panel_Skip.Controls.Add(SkipPutty_Chk)
        Panel_Skip.Controls.Add(SkipownCloud)
        Panel_Skip.Controls.Add(skipvuze_chk)
        Panel_Skip.Controls.Add(SkipeMule)
        Panel_Skip.Controls.Add(SkipGOMPlayer)
        Panel_Skip.Controls.Add(SkipJetAudio)
        Panel_Skip.Controls.Add(SkipMP3Tag_Chk)
        Panel_Skip.Controls.Add(SkipAvant_chk)
        Panel_Skip.Controls.Add(skipAVGFree_chk)
        Panel_Skip.Controls.Add(skipSumatraPDF_Chk)
        Panel_Skip.Controls.Add(SkipTeamSPeak_chk)
        Panel_Skip.Controls.Add(SkipClassicShell_Chk)
        Panel_Skip.Controls.Add(SkipMalwarebytesAE_Chk)
        Panel_Skip.Controls.Add(SkipUnchecky_chk)
        Panel_Skip.Controls.Add(SkipStartupDelayer_Chk)
        Panel_Skip.Controls.Add(SkipAutoHotKey_Chk)
        Panel_Skip.Controls.Add(SkipSUPERAntiSpyware_Chk)
        Panel_Skip.Controls.Add(SkipAnyVideoConverter_chk)
        Panel_Skip.Controls.Add(SkipJRE8x64_Chk)
        Panel_Skip.Controls.Add(SkipJRE8x86_Chk)
        Panel_Skip.Controls.Add(SkipSteam_Chk)
        Panel_Skip.Controls.Add(SkipPeaZip)
        Panel_Skip.Controls.Add(SkipSonyPC_Chk)
        Panel_Skip.Controls.Add(SkipSKype_Chk)
        Panel_Skip.Controls.Add(SkipSMPlayer_Chk)
        Panel_Skip.Controls.Add(SkipSilverlight_CHK)
        Panel_Skip.Controls.Add(SkipToroiseSVN_Chk)
        Panel_Skip.Controls.Add(Skipzoner_chk)
        Panel_Skip.Controls.Add(SkipVirtualBox_Chk)
        Panel_Skip.Controls.Add(SkipQuickTime_Chk)
        Panel_Skip.Controls.Add(SkipSST_Chk)
        Panel_Skip.Controls.Add(SkipAdobeShockwave_Chk)
        Panel_Skip.Controls.Add(SkipTeamViewer_Chk)
        Panel_Skip.Controls.Add(SkipSandBoxie_Chk)
        Panel_Skip.Controls.Add(SkipSpybot_Chk)
        Panel_Skip.Controls.Add(SkipSCCM07_Chk)
        Panel_Skip.Controls.Add(SkipHOtspotSHield_Chk)
        Panel_Skip.Controls.Add(SkipVLCMedia_Chk)
        Panel_Skip.Controls.Add(SkipThunderBird_Chk)
        Panel_Skip.Controls.Add(SkipSamsungKIES_CHK)
        Panel_Skip.Controls.Add(SkipItunes_Chk)
        Panel_Skip.Controls.Add(SkipUplayer_Chk)
        Panel_Skip.Controls.Add(SkipJREx64_Chk)
        Panel_Skip.Controls.Add(SkipQTorrect_Chk)
        Panel_Skip.Controls.Add(SkipJRE_Chk)
        Panel_Skip.Controls.Add(SkipPotPlayer_Chk)
        Panel_Skip.Controls.Add(SkipPureSync_Chk)
        Panel_Skip.Controls.Add(SkipSafari_Chk)
        Panel_Skip.Controls.Add(SkipRevo_Chk)
        Panel_Skip.Controls.Add(SkipAdobeReader_Chk)
        Panel_Skip.Controls.Add(SkipYahooMsg_Chk)
        Panel_Skip.Controls.Add(SkipRealPlayer_Chk)
        Panel_Skip.Controls.Add(SkipProcessHacker_Chk)
        Panel_Skip.Controls.Add(SkipAdobeFlashPlugin_CHK)
        Panel_Skip.Controls.Add(SkipPaintNET_Chk)
        Panel_Skip.Controls.Add(SkipOrgin_Chk)
        Panel_Skip.Controls.Add(SkipAdobeFlashActiveX_CHK)
        Panel_Skip.Controls.Add(SkipPnotes_chk)
        Panel_Skip.Controls.Add(SkipOpenOffice_Chk)
        Panel_Skip.Controls.Add(SkipOpera_Chk)
        Panel_Skip.Controls.Add(SkipNoteTab_Chk)
        Panel_Skip.Controls.Add(SkipPDFEdit_Chk)
        Panel_Skip.Controls.Add(SkipNokiaOVI_CHk)
        Panel_Skip.Controls.Add(SkipPidgin_Chk)
        Panel_Skip.Controls.Add(SkipNokiaPC_Chk)
        Panel_Skip.Controls.Add(SkipFirefox_Chk)
        Panel_Skip.Controls.Add(SkipNotepadplus_Chk)
        Panel_Skip.Controls.Add(SkipPicasa_Chk)
        Panel_Skip.Controls.Add(SkipWireShark_Chk)
        Panel_Skip.Controls.Add(SkipKlite_Chk)
        Panel_Skip.Controls.Add(SkipMagicISO_Chk)
        Panel_Skip.Controls.Add(SkipMediaInfo_Chk)
        Panel_Skip.Controls.Add(SkipLaunchy_Chk)
        Panel_Skip.Controls.Add(SkipMediaPC_Chk)
        Panel_Skip.Controls.Add(SkipLibreOffice_Chk)
        Panel_Skip.Controls.Add(SkipMSE_Chk)
        Panel_Skip.Controls.Add(SkipWinRAR_Chk)
        Panel_Skip.Controls.Add(SkipµTorrent_Chk)
        Panel_Skip.Controls.Add(SkipWindowsRepair_Chk)
        Panel_Skip.Controls.Add(SkipMalwareBytes_Chk)
        Panel_Skip.Controls.Add(SkipWinSCP_Chk)
        Panel_Skip.Controls.Add(SkipWorldWideTelescope_CHK)
        Panel_Skip.Controls.Add(SkipWiseRegistry_Chk)
        Panel_Skip.Controls.Add(SkipWhoCrashed_Chk)
        Panel_Skip.Controls.Add(SkipiCloud_Chk)
        Panel_Skip.Controls.Add(SkipHWMonitor_Chk)
        Panel_Skip.Controls.Add(SkipWinDirStat_Chk)
        Panel_Skip.Controls.Add(SkipWinAMP_Chk)
        Panel_Skip.Controls.Add(SkipAdobeAIR_CHK)
        Panel_Skip.Controls.Add(Skip7Zip_Chk)
        Panel_Skip.Controls.Add(SkipKeePass_Chk)
        Panel_Skip.Controls.Add(SkipIrFanView_chk)
        Panel_Skip.Controls.Add(SkipAudacity_Chk)
        Panel_Skip.Controls.Add(SkipGlary_Chk)
        Panel_Skip.Controls.Add(SkipDAEMON_Chk)
        Panel_Skip.Controls.Add(SkipGoogleEarth_Chk)
        Panel_Skip.Controls.Add(SkipFTPRush_Chk)
        Panel_Skip.Controls.Add(SkipCCleaner_CHK)
        Panel_Skip.Controls.Add(SkipCPU_Z_Chk)
        Panel_Skip.Controls.Add(SkipGIMP_Chk)
        Panel_Skip.Controls.Add(SkipIMGBurn_Chk)
        Panel_Skip.Controls.Add(SkipFreeDM_Chk)
        Panel_Skip.Controls.Add(SkipCDBurnerXP_Chk)
        Panel_Skip.Controls.Add(SkipChrome_Chk)
        Panel_Skip.Controls.Add(SkipCoreFTP_Chk)
        Panel_Skip.Controls.Add(SkipDavMail_Chk)
        Panel_Skip.Controls.Add(SkipEditPad_Chk)
        Panel_Skip.Controls.Add(SkipFeedDemon_Chk)
        Panel_Skip.Controls.Add(SkipFooBar_Chk)
        Panel_Skip.Controls.Add(SkipEvernote_Chk)
        Panel_Skip.Controls.Add(SkipFileZilla_Chk)
        Panel_Skip.Controls.Add(SkipFoxit_Chk)
        Panel_Skip.Location = New System.Drawing.Point(4, 32)
        Panel_Skip.Margin = New System.Windows.Forms.Padding(0)
        Panel_Skip.Name = "Panel_Skip"
        Panel_Skip.Size = New System.Drawing.Size(200, 300)
        Panel_Skip.TabIndex = 48
        '
        'SkipWinUAE_Chk
        '
        SkipWinUAE_Chk.AutoSize = True
        SkipWinUAE_Chk.FlatAppearance.BorderSize = 0
        SkipWinUAE_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipWinUAE_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipWinUAE_Chk.ForeColor = System.Drawing.Color.Black
        SkipWinUAE_Chk.Location = New System.Drawing.Point(8, 2924)
        SkipWinUAE_Chk.Name = "SkipWinUAE_Chk"
        SkipWinUAE_Chk.Size = New System.Drawing.Size(74, 22)
        SkipWinUAE_Chk.TabIndex = 682
        SkipWinUAE_Chk.Tag = "Utilities"
        SkipWinUAE_Chk.Text = "WinUAE"
        SkipWinUAE_Chk.UseVisualStyleBackColor = True
        '
        'SkipTeraCopy_Chk
        '
        SkipTeraCopy_Chk.AutoSize = True
        SkipTeraCopy_Chk.FlatAppearance.BorderSize = 0
        SkipTeraCopy_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipTeraCopy_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipTeraCopy_Chk.ForeColor = System.Drawing.Color.Black
        SkipTeraCopy_Chk.Location = New System.Drawing.Point(8, 2499)
        SkipTeraCopy_Chk.Name = "SkipTeraCopy_Chk"
        SkipTeraCopy_Chk.Size = New System.Drawing.Size(81, 22)
        SkipTeraCopy_Chk.TabIndex = 681
        SkipTeraCopy_Chk.Tag = "Utilities"
        SkipTeraCopy_Chk.Text = "TeraCopy"
        SkipTeraCopy_Chk.UseVisualStyleBackColor = True
        '
        'SkipDriverBooster_Chk
        '
        SkipDriverBooster_Chk.AutoSize = True
        SkipDriverBooster_Chk.FlatAppearance.BorderSize = 0
        SkipDriverBooster_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipDriverBooster_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipDriverBooster_Chk.ForeColor = System.Drawing.Color.Black
        SkipDriverBooster_Chk.Location = New System.Drawing.Point(8, 509)
        SkipDriverBooster_Chk.Name = "SkipDriverBooster_Chk"
        SkipDriverBooster_Chk.Size = New System.Drawing.Size(113, 22)
        SkipDriverBooster_Chk.TabIndex = 680
        SkipDriverBooster_Chk.Tag = "Utilities"
        SkipDriverBooster_Chk.Text = "Driver Booster"
        SkipDriverBooster_Chk.UseVisualStyleBackColor = True
        '
        'SkipPutty_Chk
        '
        SkipPutty_Chk.AutoSize = True
        SkipPutty_Chk.FlatAppearance.BorderSize = 0
        SkipPutty_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipPutty_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipPutty_Chk.ForeColor = System.Drawing.Color.Black
        SkipPutty_Chk.Location = New System.Drawing.Point(8, 1935)
        SkipPutty_Chk.Name = "SkipPutty_Chk"
        SkipPutty_Chk.Size = New System.Drawing.Size(60, 22)
        SkipPutty_Chk.TabIndex = 679
        SkipPutty_Chk.Tag = "Developer"
        SkipPutty_Chk.Text = "PuTTy"
        SkipPutty_Chk.UseVisualStyleBackColor = True
        '
        'SkipownCloud
        '
        SkipownCloud.AutoSize = True
        SkipownCloud.FlatAppearance.BorderSize = 0
        SkipownCloud.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipownCloud.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipownCloud.ForeColor = System.Drawing.Color.Black
        SkipownCloud.Location = New System.Drawing.Point(8, 1669)
        SkipownCloud.Name = "SkipownCloud"
        SkipownCloud.Size = New System.Drawing.Size(87, 22)
        SkipownCloud.TabIndex = 678
        SkipownCloud.Tag = "Sharing"
        SkipownCloud.Text = "ownCloud"
        SkipownCloud.UseVisualStyleBackColor = True
        '
        'skipvuze_chk
        '
        skipvuze_chk.AutoSize = True
        skipvuze_chk.FlatAppearance.BorderSize = 0
        skipvuze_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        skipvuze_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        skipvuze_chk.ForeColor = System.Drawing.Color.Black
        skipvuze_chk.Location = New System.Drawing.Point(8, 2690)
        skipvuze_chk.Name = "skipvuze_chk"
        skipvuze_chk.Size = New System.Drawing.Size(55, 22)
        skipvuze_chk.TabIndex = 677
        skipvuze_chk.Tag = "Sharing"
        skipvuze_chk.Text = "Vuze"
        skipvuze_chk.UseVisualStyleBackColor = True
        '
        'SkipeMule
        '
        SkipeMule.AutoSize = True
        SkipeMule.FlatAppearance.BorderSize = 0
        SkipeMule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipeMule.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipeMule.Location = New System.Drawing.Point(8, 563)
        SkipeMule.Name = "SkipeMule"
        SkipeMule.Size = New System.Drawing.Size(67, 22)
        SkipeMule.TabIndex = 676
        SkipeMule.Text = "eMule "
        SkipeMule.UseVisualStyleBackColor = True
        '
        'SkipGOMPlayer
        '
        SkipGOMPlayer.AutoSize = True
        SkipGOMPlayer.FlatAppearance.BorderSize = 0
        SkipGOMPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipGOMPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipGOMPlayer.ForeColor = System.Drawing.Color.Black
        SkipGOMPlayer.Location = New System.Drawing.Point(8, 851)
        SkipGOMPlayer.Name = "SkipGOMPlayer"
        SkipGOMPlayer.Size = New System.Drawing.Size(97, 22)
        SkipGOMPlayer.TabIndex = 675
        SkipGOMPlayer.Tag = "Multimedia"
        SkipGOMPlayer.Text = "GOM Player"
        SkipGOMPlayer.UseVisualStyleBackColor = True
        '
        'SkipJetAudio
        '
        SkipJetAudio.AutoSize = True
        SkipJetAudio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipJetAudio.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipJetAudio.Location = New System.Drawing.Point(8, 1168)
        SkipJetAudio.Name = "SkipJetAudio"
        SkipJetAudio.Size = New System.Drawing.Size(112, 22)
        SkipJetAudio.TabIndex = 674
        SkipJetAudio.Text = "jetAudio Basic"
        SkipJetAudio.UseVisualStyleBackColor = True
        '
        'SkipMP3Tag_Chk
        '
        SkipMP3Tag_Chk.AutoSize = True
        SkipMP3Tag_Chk.FlatAppearance.BorderSize = 0
        SkipMP3Tag_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipMP3Tag_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipMP3Tag_Chk.Location = New System.Drawing.Point(8, 1433)
        SkipMP3Tag_Chk.Name = "SkipMP3Tag_Chk"
        SkipMP3Tag_Chk.Size = New System.Drawing.Size(71, 22)
        SkipMP3Tag_Chk.TabIndex = 673
        SkipMP3Tag_Chk.Text = "MP3Tag"
        SkipMP3Tag_Chk.UseVisualStyleBackColor = True
        '
        'SkipAvant_chk
        '
        SkipAvant_chk.AutoSize = True
        SkipAvant_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAvant_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAvant_chk.ForeColor = System.Drawing.Color.Black
        SkipAvant_chk.Location = New System.Drawing.Point(8, 241)
        SkipAvant_chk.Name = "SkipAvant_chk"
        SkipAvant_chk.Size = New System.Drawing.Size(114, 22)
        SkipAvant_chk.TabIndex = 672
        SkipAvant_chk.Tag = "Browsers"
        SkipAvant_chk.Text = "Avant Browser"
        SkipAvant_chk.UseVisualStyleBackColor = True
        '
        'skipAVGFree_chk
        '
        skipAVGFree_chk.AutoSize = True
        skipAVGFree_chk.FlatAppearance.BorderSize = 0
        skipAVGFree_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        skipAVGFree_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        skipAVGFree_chk.ForeColor = System.Drawing.Color.Black
        skipAVGFree_chk.Location = New System.Drawing.Point(8, 268)
        skipAVGFree_chk.Name = "skipAVGFree_chk"
        skipAVGFree_chk.Size = New System.Drawing.Size(81, 22)
        skipAVGFree_chk.TabIndex = 671
        skipAVGFree_chk.Tag = "Security"
        skipAVGFree_chk.Text = "AVG Free"
        skipAVGFree_chk.UseVisualStyleBackColor = True
        '
        'skipSumatraPDF_Chk
        '
        skipSumatraPDF_Chk.AutoSize = True
        skipSumatraPDF_Chk.FlatAppearance.BorderSize = 0
        skipSumatraPDF_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        skipSumatraPDF_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        skipSumatraPDF_Chk.ForeColor = System.Drawing.Color.Black
        skipSumatraPDF_Chk.Location = New System.Drawing.Point(8, 2388)
        skipSumatraPDF_Chk.Name = "skipSumatraPDF_Chk"
        skipSumatraPDF_Chk.Size = New System.Drawing.Size(99, 22)
        skipSumatraPDF_Chk.TabIndex = 670
        skipSumatraPDF_Chk.Tag = "MediaTools"
        skipSumatraPDF_Chk.Text = "SumatraPDF"
        skipSumatraPDF_Chk.UseVisualStyleBackColor = True
        '
        'SkipTeamSPeak_chk
        '
        SkipTeamSPeak_chk.AutoSize = True
        SkipTeamSPeak_chk.FlatAppearance.BorderSize = 0
        SkipTeamSPeak_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipTeamSPeak_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipTeamSPeak_chk.ForeColor = System.Drawing.Color.Black
        SkipTeamSPeak_chk.Location = New System.Drawing.Point(8, 2471)
        SkipTeamSPeak_chk.Name = "SkipTeamSPeak_chk"
        SkipTeamSPeak_chk.Size = New System.Drawing.Size(104, 22)
        SkipTeamSPeak_chk.TabIndex = 669
        SkipTeamSPeak_chk.Tag = "Messaging"
        SkipTeamSPeak_chk.Text = "TeamSpeak 3"
        SkipTeamSPeak_chk.UseVisualStyleBackColor = True
        '
        'SkipClassicShell_Chk
        '
        SkipClassicShell_Chk.AutoSize = True
        SkipClassicShell_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipClassicShell_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipClassicShell_Chk.Location = New System.Drawing.Point(8, 375)
        SkipClassicShell_Chk.Name = "SkipClassicShell_Chk"
        SkipClassicShell_Chk.Size = New System.Drawing.Size(99, 22)
        SkipClassicShell_Chk.TabIndex = 668
        SkipClassicShell_Chk.Text = "Classic Shell"
        SkipClassicShell_Chk.UseVisualStyleBackColor = True
        '
        'SkipMalwarebytesAE_Chk
        '
        SkipMalwarebytesAE_Chk.AutoSize = True
        SkipMalwarebytesAE_Chk.FlatAppearance.BorderSize = 0
        SkipMalwarebytesAE_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipMalwarebytesAE_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipMalwarebytesAE_Chk.Location = New System.Drawing.Point(8, 1353)
        SkipMalwarebytesAE_Chk.Name = "SkipMalwarebytesAE_Chk"
        SkipMalwarebytesAE_Chk.Size = New System.Drawing.Size(131, 22)
        SkipMalwarebytesAE_Chk.TabIndex = 667
        SkipMalwarebytesAE_Chk.Text = "Malwarebytes AE"
        SkipMalwarebytesAE_Chk.UseVisualStyleBackColor = True
        '
        'SkipUnchecky_chk
        '
        SkipUnchecky_chk.AutoSize = True
        SkipUnchecky_chk.FlatAppearance.BorderSize = 0
        SkipUnchecky_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipUnchecky_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipUnchecky_chk.Location = New System.Drawing.Point(8, 2581)
        SkipUnchecky_chk.Name = "SkipUnchecky_chk"
        SkipUnchecky_chk.Size = New System.Drawing.Size(83, 22)
        SkipUnchecky_chk.TabIndex = 666
        SkipUnchecky_chk.Text = "Unchecky"
        SkipUnchecky_chk.UseVisualStyleBackColor = True
        '
        'SkipStartupDelayer_Chk
        '
        SkipStartupDelayer_Chk.AutoSize = True
        SkipStartupDelayer_Chk.FlatAppearance.BorderSize = 0
        SkipStartupDelayer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipStartupDelayer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipStartupDelayer_Chk.Location = New System.Drawing.Point(8, 2333)
        SkipStartupDelayer_Chk.Name = "SkipStartupDelayer_Chk"
        SkipStartupDelayer_Chk.Size = New System.Drawing.Size(120, 22)
        SkipStartupDelayer_Chk.TabIndex = 665
        SkipStartupDelayer_Chk.Text = "Startup Delayer"
        SkipStartupDelayer_Chk.UseVisualStyleBackColor = True
        '
        'SkipAutoHotKey_Chk
        '
        SkipAutoHotKey_Chk.AutoSize = True
        SkipAutoHotKey_Chk.FlatAppearance.BorderSize = 0
        SkipAutoHotKey_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAutoHotKey_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAutoHotKey_Chk.Location = New System.Drawing.Point(8, 215)
        SkipAutoHotKey_Chk.Name = "SkipAutoHotKey_Chk"
        SkipAutoHotKey_Chk.Size = New System.Drawing.Size(98, 22)
        SkipAutoHotKey_Chk.TabIndex = 664
        SkipAutoHotKey_Chk.Tag = ""
        SkipAutoHotKey_Chk.Text = "AutoHotkey"
        SkipAutoHotKey_Chk.UseVisualStyleBackColor = True
        '
        'SkipSUPERAntiSpyware_Chk
        '
        SkipSUPERAntiSpyware_Chk.AutoSize = True
        SkipSUPERAntiSpyware_Chk.FlatAppearance.BorderSize = 0
        SkipSUPERAntiSpyware_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSUPERAntiSpyware_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSUPERAntiSpyware_Chk.Location = New System.Drawing.Point(8, 2415)
        SkipSUPERAntiSpyware_Chk.Name = "SkipSUPERAntiSpyware_Chk"
        SkipSUPERAntiSpyware_Chk.Size = New System.Drawing.Size(141, 22)
        SkipSUPERAntiSpyware_Chk.TabIndex = 663
        SkipSUPERAntiSpyware_Chk.Text = "SUPERAntiSpyware"
        SkipSUPERAntiSpyware_Chk.UseVisualStyleBackColor = True
        '
        'SkipAnyVideoConverter_chk
        '
        SkipAnyVideoConverter_chk.AutoSize = True
        SkipAnyVideoConverter_chk.FlatAppearance.BorderSize = 0
        SkipAnyVideoConverter_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAnyVideoConverter_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAnyVideoConverter_chk.Location = New System.Drawing.Point(8, 160)
        SkipAnyVideoConverter_chk.Name = "SkipAnyVideoConverter_chk"
        SkipAnyVideoConverter_chk.Size = New System.Drawing.Size(153, 22)
        SkipAnyVideoConverter_chk.TabIndex = 662
        SkipAnyVideoConverter_chk.Text = "Any Video Converter"
        SkipAnyVideoConverter_chk.UseVisualStyleBackColor = True
        '
        'SkipJRE8x64_Chk
        '
        SkipJRE8x64_Chk.AutoSize = True
        SkipJRE8x64_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipJRE8x64_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipJRE8x64_Chk.Location = New System.Drawing.Point(8, 1141)
        SkipJRE8x64_Chk.Name = "SkipJRE8x64_Chk"
        SkipJRE8x64_Chk.Size = New System.Drawing.Size(84, 22)
        SkipJRE8x64_Chk.TabIndex = 660
        SkipJRE8x64_Chk.Text = "Java 8 x64"
        SkipJRE8x64_Chk.UseVisualStyleBackColor = True
        '
        'SkipJRE8x86_Chk
        '
        SkipJRE8x86_Chk.AutoSize = True
        SkipJRE8x86_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipJRE8x86_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipJRE8x86_Chk.Location = New System.Drawing.Point(8, 1115)
        SkipJRE8x86_Chk.Name = "SkipJRE8x86_Chk"
        SkipJRE8x86_Chk.Size = New System.Drawing.Size(84, 22)
        SkipJRE8x86_Chk.TabIndex = 661
        SkipJRE8x86_Chk.Text = "Java 8 x86"
        SkipJRE8x86_Chk.UseVisualStyleBackColor = True
        '
        'SkipSteam_Chk
        '
        SkipSteam_Chk.AutoSize = True
        SkipSteam_Chk.FlatAppearance.BorderSize = 0
        SkipSteam_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSteam_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSteam_Chk.Location = New System.Drawing.Point(8, 2361)
        SkipSteam_Chk.Name = "SkipSteam_Chk"
        SkipSteam_Chk.Size = New System.Drawing.Size(63, 22)
        SkipSteam_Chk.TabIndex = 657
        SkipSteam_Chk.Text = "Steam"
        SkipSteam_Chk.UseVisualStyleBackColor = True
        '
        'SkipPeaZip
        '
        SkipPeaZip.AutoSize = True
        SkipPeaZip.FlatAppearance.BorderSize = 0
        SkipPeaZip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipPeaZip.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipPeaZip.Location = New System.Drawing.Point(8, 1749)
        SkipPeaZip.Name = "SkipPeaZip"
        SkipPeaZip.Size = New System.Drawing.Size(66, 22)
        SkipPeaZip.TabIndex = 658
        SkipPeaZip.Text = "PeaZip"
        SkipPeaZip.UseVisualStyleBackColor = True
        '
        'SkipSonyPC_Chk
        '
        SkipSonyPC_Chk.AutoSize = True
        SkipSonyPC_Chk.FlatAppearance.BorderSize = 0
        SkipSonyPC_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSonyPC_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSonyPC_Chk.Location = New System.Drawing.Point(8, 2277)
        SkipSonyPC_Chk.Name = "SkipSonyPC_Chk"
        SkipSonyPC_Chk.Size = New System.Drawing.Size(70, 22)
        SkipSonyPC_Chk.TabIndex = 313
        SkipSonyPC_Chk.Text = "SonyPC"
        SkipSonyPC_Chk.UseVisualStyleBackColor = True
        '
        'SkipSKype_Chk
        '
        SkipSKype_Chk.AutoSize = True
        SkipSKype_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSKype_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSKype_Chk.Location = New System.Drawing.Point(8, 2225)
        SkipSKype_Chk.Name = "SkipSKype_Chk"
        SkipSKype_Chk.Size = New System.Drawing.Size(61, 22)
        SkipSKype_Chk.TabIndex = 323
        SkipSKype_Chk.Text = "Skype"
        SkipSKype_Chk.UseVisualStyleBackColor = True
        '
        'SkipSMPlayer_Chk
        '
        SkipSMPlayer_Chk.AutoSize = True
        SkipSMPlayer_Chk.FlatAppearance.BorderSize = 0
        SkipSMPlayer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSMPlayer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSMPlayer_Chk.Location = New System.Drawing.Point(8, 2251)
        SkipSMPlayer_Chk.Name = "SkipSMPlayer_Chk"
        SkipSMPlayer_Chk.Size = New System.Drawing.Size(82, 22)
        SkipSMPlayer_Chk.TabIndex = 292
        SkipSMPlayer_Chk.Text = "SMPlayer"
        SkipSMPlayer_Chk.UseVisualStyleBackColor = True
        '
        'SkipSilverlight_CHK
        '
        SkipSilverlight_CHK.AutoSize = True
        SkipSilverlight_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSilverlight_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSilverlight_CHK.Location = New System.Drawing.Point(8, 2173)
        SkipSilverlight_CHK.Name = "SkipSilverlight_CHK"
        SkipSilverlight_CHK.Size = New System.Drawing.Size(87, 22)
        SkipSilverlight_CHK.TabIndex = 326
        SkipSilverlight_CHK.Text = "Silverlight"
        SkipSilverlight_CHK.UseVisualStyleBackColor = True
        '
        'SkipToroiseSVN_Chk
        '
        SkipToroiseSVN_Chk.AutoSize = True
        SkipToroiseSVN_Chk.FlatAppearance.BorderSize = 0
        SkipToroiseSVN_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipToroiseSVN_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipToroiseSVN_Chk.Location = New System.Drawing.Point(8, 2527)
        SkipToroiseSVN_Chk.Name = "SkipToroiseSVN_Chk"
        SkipToroiseSVN_Chk.Size = New System.Drawing.Size(100, 22)
        SkipToroiseSVN_Chk.TabIndex = 283
        SkipToroiseSVN_Chk.Text = "TortoiseSVN"
        SkipToroiseSVN_Chk.UseVisualStyleBackColor = True
        '
        'Skipzoner_chk
        '
        Skipzoner_chk.AutoSize = True
        Skipzoner_chk.FlatAppearance.BorderSize = 0
        Skipzoner_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Skipzoner_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Skipzoner_chk.Location = New System.Drawing.Point(8, 3030)
        Skipzoner_chk.Name = "Skipzoner_chk"
        Skipzoner_chk.Size = New System.Drawing.Size(143, 22)
        Skipzoner_chk.TabIndex = 659
        Skipzoner_chk.Text = "Zoner Photo Studio"
        Skipzoner_chk.UseVisualStyleBackColor = True
        '
        'SkipVirtualBox_Chk
        '
        SkipVirtualBox_Chk.AutoSize = True
        SkipVirtualBox_Chk.FlatAppearance.BorderSize = 0
        SkipVirtualBox_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipVirtualBox_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipVirtualBox_Chk.Location = New System.Drawing.Point(8, 2637)
        SkipVirtualBox_Chk.Name = "SkipVirtualBox_Chk"
        SkipVirtualBox_Chk.Size = New System.Drawing.Size(92, 22)
        SkipVirtualBox_Chk.TabIndex = 277
        SkipVirtualBox_Chk.Text = "Virtual Box"
        SkipVirtualBox_Chk.UseVisualStyleBackColor = True
        '
        'SkipQuickTime_Chk
        '
        SkipQuickTime_Chk.AutoSize = True
        SkipQuickTime_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipQuickTime_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipQuickTime_Chk.Location = New System.Drawing.Point(8, 1989)
        SkipQuickTime_Chk.Name = "SkipQuickTime_Chk"
        SkipQuickTime_Chk.Size = New System.Drawing.Size(87, 22)
        SkipQuickTime_Chk.TabIndex = 324
        SkipQuickTime_Chk.Text = "Quicktime"
        SkipQuickTime_Chk.UseVisualStyleBackColor = True
        '
        'SkipSST_Chk
        '
        SkipSST_Chk.AutoSize = True
        SkipSST_Chk.FlatAppearance.BorderSize = 0
        SkipSST_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSST_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSST_Chk.Location = New System.Drawing.Point(8, 2199)
        SkipSST_Chk.Name = "SkipSST_Chk"
        SkipSST_Chk.Size = New System.Drawing.Size(170, 22)
        SkipSST_Chk.TabIndex = 273
        SkipSST_Chk.Text = "Simple System Tweaker"
        SkipSST_Chk.UseVisualStyleBackColor = True
        '
        'SkipAdobeShockwave_Chk
        '
        SkipAdobeShockwave_Chk.AutoSize = True
        SkipAdobeShockwave_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAdobeShockwave_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAdobeShockwave_Chk.Location = New System.Drawing.Point(8, 132)
        SkipAdobeShockwave_Chk.Name = "SkipAdobeShockwave_Chk"
        SkipAdobeShockwave_Chk.Size = New System.Drawing.Size(137, 22)
        SkipAdobeShockwave_Chk.TabIndex = 322
        SkipAdobeShockwave_Chk.Text = "Adobe Shockwave"
        SkipAdobeShockwave_Chk.UseVisualStyleBackColor = True
        '
        'SkipTeamViewer_Chk
        '
        SkipTeamViewer_Chk.AutoSize = True
        SkipTeamViewer_Chk.FlatAppearance.BorderSize = 0
        SkipTeamViewer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipTeamViewer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipTeamViewer_Chk.Location = New System.Drawing.Point(8, 2443)
        SkipTeamViewer_Chk.Name = "SkipTeamViewer_Chk"
        SkipTeamViewer_Chk.Size = New System.Drawing.Size(105, 22)
        SkipTeamViewer_Chk.TabIndex = 271
        SkipTeamViewer_Chk.Text = "Team Viewer"
        SkipTeamViewer_Chk.UseVisualStyleBackColor = True
        '
        'SkipSandBoxie_Chk
        '
        SkipSandBoxie_Chk.AutoSize = True
        SkipSandBoxie_Chk.FlatAppearance.BorderSize = 0
        SkipSandBoxie_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSandBoxie_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSandBoxie_Chk.Location = New System.Drawing.Point(8, 2121)
        SkipSandBoxie_Chk.Name = "SkipSandBoxie_Chk"
        SkipSandBoxie_Chk.Size = New System.Drawing.Size(89, 22)
        SkipSandBoxie_Chk.TabIndex = 312
        SkipSandBoxie_Chk.Text = "SandBoxie"
        SkipSandBoxie_Chk.UseVisualStyleBackColor = True
        '
        'SkipSpybot_Chk
        '
        SkipSpybot_Chk.AutoSize = True
        SkipSpybot_Chk.FlatAppearance.BorderSize = 0
        SkipSpybot_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSpybot_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSpybot_Chk.Location = New System.Drawing.Point(8, 2305)
        SkipSpybot_Chk.Name = "SkipSpybot_Chk"
        SkipSpybot_Chk.Size = New System.Drawing.Size(96, 22)
        SkipSpybot_Chk.TabIndex = 251
        SkipSpybot_Chk.Text = "Spybot S&&D"
        SkipSpybot_Chk.UseVisualStyleBackColor = True
        '
        'SkipSCCM07_Chk
        '
        SkipSCCM07_Chk.AutoSize = True
        SkipSCCM07_Chk.FlatAppearance.BorderSize = 0
        SkipSCCM07_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSCCM07_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSCCM07_Chk.Location = New System.Drawing.Point(8, 2147)
        SkipSCCM07_Chk.Name = "SkipSCCM07_Chk"
        SkipSCCM07_Chk.Size = New System.Drawing.Size(135, 22)
        SkipSCCM07_Chk.TabIndex = 286
        SkipSCCM07_Chk.Text = "SCCM 2007 Toolkit"
        SkipSCCM07_Chk.UseVisualStyleBackColor = True
        '
        'SkipHOtspotSHield_Chk
        '
        SkipHOtspotSHield_Chk.AutoSize = True
        SkipHOtspotSHield_Chk.FlatAppearance.BorderSize = 0
        SkipHOtspotSHield_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipHOtspotSHield_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipHOtspotSHield_Chk.ForeColor = System.Drawing.Color.Black
        SkipHOtspotSHield_Chk.Location = New System.Drawing.Point(8, 903)
        SkipHOtspotSHield_Chk.Name = "SkipHOtspotSHield_Chk"
        SkipHOtspotSHield_Chk.Size = New System.Drawing.Size(115, 22)
        SkipHOtspotSHield_Chk.TabIndex = 656
        SkipHOtspotSHield_Chk.Tag = "Utilities"
        SkipHOtspotSHield_Chk.Text = "Hotspot Shield"
        SkipHOtspotSHield_Chk.UseVisualStyleBackColor = True
        '
        'SkipVLCMedia_Chk
        '
        SkipVLCMedia_Chk.AutoSize = True
        SkipVLCMedia_Chk.FlatAppearance.BorderSize = 0
        SkipVLCMedia_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipVLCMedia_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipVLCMedia_Chk.Location = New System.Drawing.Point(8, 2663)
        SkipVLCMedia_Chk.Name = "SkipVLCMedia_Chk"
        SkipVLCMedia_Chk.Size = New System.Drawing.Size(131, 22)
        SkipVLCMedia_Chk.TabIndex = 249
        SkipVLCMedia_Chk.Text = "VLC Media Player"
        SkipVLCMedia_Chk.UseVisualStyleBackColor = True
        '
        'SkipThunderBird_Chk
        '
        SkipThunderBird_Chk.AutoSize = True
        SkipThunderBird_Chk.FlatAppearance.BorderSize = 0
        SkipThunderBird_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipThunderBird_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipThunderBird_Chk.Location = New System.Drawing.Point(8, 2553)
        SkipThunderBird_Chk.Name = "SkipThunderBird_Chk"
        SkipThunderBird_Chk.Size = New System.Drawing.Size(101, 22)
        SkipThunderBird_Chk.TabIndex = 242
        SkipThunderBird_Chk.Text = "Thunderbird"
        SkipThunderBird_Chk.UseVisualStyleBackColor = True
        '
        'SkipSamsungKIES_CHK
        '
        SkipSamsungKIES_CHK.AutoSize = True
        SkipSamsungKIES_CHK.FlatAppearance.BorderSize = 0
        SkipSamsungKIES_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSamsungKIES_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSamsungKIES_CHK.Location = New System.Drawing.Point(8, 2095)
        SkipSamsungKIES_CHK.Name = "SkipSamsungKIES_CHK"
        SkipSamsungKIES_CHK.Size = New System.Drawing.Size(105, 22)
        SkipSamsungKIES_CHK.TabIndex = 311
        SkipSamsungKIES_CHK.Text = "SamsungKies"
        SkipSamsungKIES_CHK.UseVisualStyleBackColor = True
        '
        'SkipItunes_Chk
        '
        SkipItunes_Chk.AutoSize = True
        SkipItunes_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipItunes_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipItunes_Chk.Location = New System.Drawing.Point(8, 1035)
        SkipItunes_Chk.Name = "SkipItunes_Chk"
        SkipItunes_Chk.Size = New System.Drawing.Size(64, 22)
        SkipItunes_Chk.TabIndex = 325
        SkipItunes_Chk.Text = "iTunes"
        SkipItunes_Chk.UseVisualStyleBackColor = True
        '
        'SkipUplayer_Chk
        '
        SkipUplayer_Chk.AutoSize = True
        SkipUplayer_Chk.FlatAppearance.BorderSize = 0
        SkipUplayer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipUplayer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipUplayer_Chk.Location = New System.Drawing.Point(8, 2609)
        SkipUplayer_Chk.Name = "SkipUplayer_Chk"
        SkipUplayer_Chk.Size = New System.Drawing.Size(59, 22)
        SkipUplayer_Chk.TabIndex = 314
        SkipUplayer_Chk.Text = "UPlay"
        SkipUplayer_Chk.UseVisualStyleBackColor = True
        '
        'SkipJREx64_Chk
        '
        SkipJREx64_Chk.AutoSize = True
        SkipJREx64_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipJREx64_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipJREx64_Chk.Location = New System.Drawing.Point(8, 1087)
        SkipJREx64_Chk.Name = "SkipJREx64_Chk"
        SkipJREx64_Chk.Size = New System.Drawing.Size(84, 22)
        SkipJREx64_Chk.TabIndex = 316
        SkipJREx64_Chk.Text = "Java 7 x64"
        SkipJREx64_Chk.UseVisualStyleBackColor = True
        '
        'SkipQTorrect_Chk
        '
        SkipQTorrect_Chk.AutoSize = True
        SkipQTorrect_Chk.FlatAppearance.BorderSize = 0
        SkipQTorrect_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipQTorrect_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipQTorrect_Chk.Location = New System.Drawing.Point(8, 1963)
        SkipQTorrect_Chk.Name = "SkipQTorrect_Chk"
        SkipQTorrect_Chk.Size = New System.Drawing.Size(93, 22)
        SkipQTorrect_Chk.TabIndex = 310
        SkipQTorrect_Chk.Text = "qBittorrent"
        SkipQTorrect_Chk.UseVisualStyleBackColor = True
        '
        'SkipJRE_Chk
        '
        SkipJRE_Chk.AutoSize = True
        SkipJRE_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipJRE_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipJRE_Chk.Location = New System.Drawing.Point(8, 1061)
        SkipJRE_Chk.Name = "SkipJRE_Chk"
        SkipJRE_Chk.Size = New System.Drawing.Size(84, 22)
        SkipJRE_Chk.TabIndex = 317
        SkipJRE_Chk.Text = "Java 7 x86"
        SkipJRE_Chk.UseVisualStyleBackColor = True
        '
        'SkipPotPlayer_Chk
        '
        SkipPotPlayer_Chk.AutoSize = True
        SkipPotPlayer_Chk.FlatAppearance.BorderSize = 0
        SkipPotPlayer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipPotPlayer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipPotPlayer_Chk.Location = New System.Drawing.Point(8, 1853)
        SkipPotPlayer_Chk.Name = "SkipPotPlayer_Chk"
        SkipPotPlayer_Chk.Size = New System.Drawing.Size(84, 22)
        SkipPotPlayer_Chk.TabIndex = 309
        SkipPotPlayer_Chk.Text = "PotPlayer"
        SkipPotPlayer_Chk.UseVisualStyleBackColor = True
        '
        'SkipPureSync_Chk
        '
        SkipPureSync_Chk.AutoSize = True
        SkipPureSync_Chk.FlatAppearance.BorderSize = 0
        SkipPureSync_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipPureSync_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipPureSync_Chk.Location = New System.Drawing.Point(8, 1907)
        SkipPureSync_Chk.Name = "SkipPureSync_Chk"
        SkipPureSync_Chk.Size = New System.Drawing.Size(81, 22)
        SkipPureSync_Chk.TabIndex = 291
        SkipPureSync_Chk.Text = "PureSync"
        SkipPureSync_Chk.UseVisualStyleBackColor = True
        '
        'SkipSafari_Chk
        '
        SkipSafari_Chk.AutoSize = True
        SkipSafari_Chk.FlatAppearance.BorderSize = 0
        SkipSafari_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipSafari_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipSafari_Chk.Location = New System.Drawing.Point(8, 2069)
        SkipSafari_Chk.Name = "SkipSafari_Chk"
        SkipSafari_Chk.Size = New System.Drawing.Size(59, 22)
        SkipSafari_Chk.TabIndex = 257
        SkipSafari_Chk.Text = "Safari"
        SkipSafari_Chk.UseVisualStyleBackColor = True
        '
        'SkipRevo_Chk
        '
        SkipRevo_Chk.AutoSize = True
        SkipRevo_Chk.FlatAppearance.BorderSize = 0
        SkipRevo_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipRevo_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipRevo_Chk.Location = New System.Drawing.Point(8, 2043)
        SkipRevo_Chk.Name = "SkipRevo_Chk"
        SkipRevo_Chk.Size = New System.Drawing.Size(126, 22)
        SkipRevo_Chk.TabIndex = 267
        SkipRevo_Chk.Text = "Revo Uninstaller"
        SkipRevo_Chk.UseVisualStyleBackColor = True
        '
        'SkipAdobeReader_Chk
        '
        SkipAdobeReader_Chk.AutoSize = True
        SkipAdobeReader_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAdobeReader_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAdobeReader_Chk.Location = New System.Drawing.Point(8, 106)
        SkipAdobeReader_Chk.Name = "SkipAdobeReader_Chk"
        SkipAdobeReader_Chk.Size = New System.Drawing.Size(112, 22)
        SkipAdobeReader_Chk.TabIndex = 321
        SkipAdobeReader_Chk.Text = "Adobe Reader"
        SkipAdobeReader_Chk.UseVisualStyleBackColor = True
        '
        'SkipYahooMsg_Chk
        '
        SkipYahooMsg_Chk.AutoSize = True
        SkipYahooMsg_Chk.FlatAppearance.BorderSize = 0
        SkipYahooMsg_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipYahooMsg_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipYahooMsg_Chk.Location = New System.Drawing.Point(8, 3004)
        SkipYahooMsg_Chk.Name = "SkipYahooMsg_Chk"
        SkipYahooMsg_Chk.Size = New System.Drawing.Size(137, 22)
        SkipYahooMsg_Chk.TabIndex = 247
        SkipYahooMsg_Chk.Text = "Yahoo! Messenger"
        SkipYahooMsg_Chk.UseVisualStyleBackColor = True
        '
        'SkipRealPlayer_Chk
        '
        SkipRealPlayer_Chk.AutoSize = True
        SkipRealPlayer_Chk.FlatAppearance.BorderSize = 0
        SkipRealPlayer_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipRealPlayer_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipRealPlayer_Chk.Location = New System.Drawing.Point(8, 2015)
        SkipRealPlayer_Chk.Name = "SkipRealPlayer_Chk"
        SkipRealPlayer_Chk.Size = New System.Drawing.Size(129, 22)
        SkipRealPlayer_Chk.TabIndex = 258
        SkipRealPlayer_Chk.Text = "RealPlayer Cloud"
        SkipRealPlayer_Chk.UseVisualStyleBackColor = True
        '
        'SkipProcessHacker_Chk
        '
        SkipProcessHacker_Chk.AutoSize = True
        SkipProcessHacker_Chk.FlatAppearance.BorderSize = 0
        SkipProcessHacker_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipProcessHacker_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipProcessHacker_Chk.Location = New System.Drawing.Point(8, 1881)
        SkipProcessHacker_Chk.Name = "SkipProcessHacker_Chk"
        SkipProcessHacker_Chk.Size = New System.Drawing.Size(116, 22)
        SkipProcessHacker_Chk.TabIndex = 285
        SkipProcessHacker_Chk.Text = "Process Hacker"
        SkipProcessHacker_Chk.UseVisualStyleBackColor = True
        '
        'SkipAdobeFlashPlugin_CHK
        '
        SkipAdobeFlashPlugin_CHK.AutoSize = True
        SkipAdobeFlashPlugin_CHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SkipAdobeFlashPlugin_CHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SkipAdobeFlashPlugin_CHK.Location = New System.Drawing.Point(8, 80)
        SkipAdobeFlashPlugin_CHK.Name = "SkipAdobeFlashPlugin_CHK"
        SkipAdobeFlashPlugin_CHK.Size = New System.Drawing.Size(142, 22)
        SkipAdobeFlashPlugin_CHK.TabIndex = 319
        SkipAdobeFlashPlugin_CHK.Text = "Adobe Flash Plugin"
        SkipAdobeFlashPlugin_CHK.UseVisualStyleBackColor = True
    End Sub

End Class
