Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        Me.CHk_MSSype.UseVisualStyleBackColor = True
        Me.Chk_Thunderbird.AutoSize = True
        Me.Chk_Thunderbird.FlatAppearance.BorderSize = 0
        Me.Chk_Thunderbird.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Thunderbird.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Thunderbird.ForeColor = System.Drawing.Color.Black
        Me.Chk_Thunderbird.Location = New System.Drawing.Point(15, 2143)
        Me.Chk_Thunderbird.Name = "Chk_Thunderbird"
        Me.Chk_Thunderbird.Size = New System.Drawing.Size(101, 22)
        Me.Chk_Thunderbird.TabIndex = 626
        Me.Chk_Thunderbird.Tag = "Messaging"
        Me.Chk_Thunderbird.Text = "Thunderbird"
        Me.Chk_Thunderbird.UseVisualStyleBackColor = True
        Me.PictureBox5.Image = My.Resources.Resources.MultiMedia
        Me.PictureBox5.Location = New System.Drawing.Point(3, 1644)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox5.TabIndex = 565
        Me.PictureBox5.TabStop = False
        Me.Chk_YahooMessenger.AutoSize = True
        Me.Chk_YahooMessenger.FlatAppearance.BorderSize = 0
        Me.Chk_YahooMessenger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_YahooMessenger.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_YahooMessenger.ForeColor = System.Drawing.Color.Black
        Me.Chk_YahooMessenger.Location = New System.Drawing.Point(15, 2171)
        Me.Chk_YahooMessenger.Name = "Chk_YahooMessenger"
        Me.Chk_YahooMessenger.Size = New System.Drawing.Size(137, 22)
        Me.Chk_YahooMessenger.TabIndex = 627
        Me.Chk_YahooMessenger.Tag = "Messaging"
        Me.Chk_YahooMessenger.Text = "Yahoo! Messenger"
        Me.Chk_YahooMessenger.UseVisualStyleBackColor = True
        Me.PictureBox13.Image = My.Resources.Resources.Security
        Me.PictureBox13.Location = New System.Drawing.Point(3, 3003)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox13.TabIndex = 627
        Me.PictureBox13.TabStop = False
        Me.SelectCommon.AutoSize = True
        Me.SelectCommon.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCommon.ForeColor = System.Drawing.Color.Black
        Me.SelectCommon.Location = New System.Drawing.Point(144, 9)
        Me.SelectCommon.Name = "SelectCommon"
        Me.SelectCommon.Size = New System.Drawing.Size(65, 18)
        Me.SelectCommon.TabIndex = 588
        Me.SelectCommon.Text = "Check All"
        Me.Chk_KeePass.AutoSize = True
        Me.Chk_KeePass.FlatAppearance.BorderSize = 0
        Me.Chk_KeePass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_KeePass.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_KeePass.ForeColor = System.Drawing.Color.Black
        Me.Chk_KeePass.Location = New System.Drawing.Point(15, 3141)
        Me.Chk_KeePass.Name = "Chk_KeePass"
        Me.Chk_KeePass.Size = New System.Drawing.Size(75, 22)
        Me.Chk_KeePass.TabIndex = 591
        Me.Chk_KeePass.Tag = "Security"
        Me.Chk_KeePass.Text = "KeePass"
        Me.Chk_KeePass.UseVisualStyleBackColor = True
        Me.Chk_MSEAntivirus.AutoSize = True
        Me.Chk_MSEAntivirus.FlatAppearance.BorderSize = 0
        Me.Chk_MSEAntivirus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MSEAntivirus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MSEAntivirus.ForeColor = System.Drawing.Color.Black
        Me.Chk_MSEAntivirus.Location = New System.Drawing.Point(15, 3113)
        Me.Chk_MSEAntivirus.Name = "Chk_MSEAntivirus"
        Me.Chk_MSEAntivirus.Size = New System.Drawing.Size(159, 22)
        Me.Chk_MSEAntivirus.TabIndex = 600
        Me.Chk_MSEAntivirus.Tag = "Security"
        Me.Chk_MSEAntivirus.Text = "MS Security Essentials"
        Me.Chk_MSEAntivirus.UseVisualStyleBackColor = True
        Me.Chk_Spybot.AutoSize = True
        Me.Chk_Spybot.FlatAppearance.BorderSize = 0
        Me.Chk_Spybot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Spybot.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Spybot.ForeColor = System.Drawing.Color.Black
        Me.Chk_Spybot.Location = New System.Drawing.Point(15, 3169)
        Me.Chk_Spybot.Name = "Chk_Spybot"
        Me.Chk_Spybot.Size = New System.Drawing.Size(175, 22)
        Me.Chk_Spybot.TabIndex = 595
        Me.Chk_Spybot.Tag = "Security"
        Me.Chk_Spybot.Text = "Spybot Search && Destroy"
        Me.Chk_Spybot.UseVisualStyleBackColor = True
        Me.Chk_Malwarebytes.AutoSize = True
        Me.Chk_Malwarebytes.FlatAppearance.BorderSize = 0
        Me.Chk_Malwarebytes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Malwarebytes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Malwarebytes.ForeColor = System.Drawing.Color.Black
        Me.Chk_Malwarebytes.Location = New System.Drawing.Point(15, 3057)
        Me.Chk_Malwarebytes.Name = "Chk_Malwarebytes"
        Me.Chk_Malwarebytes.Size = New System.Drawing.Size(112, 22)
        Me.Chk_Malwarebytes.TabIndex = 597
        Me.Chk_Malwarebytes.Tag = "Security"
        Me.Chk_Malwarebytes.Text = "Malwarebytes"
        Me.Chk_Malwarebytes.UseVisualStyleBackColor = True
        Me.Common_Label.AutoSize = True
        Me.Common_Label.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Common_Label.ForeColor = System.Drawing.Color.Black
        Me.Common_Label.Location = New System.Drawing.Point(29, 9)
        Me.Common_Label.Name = "Common_Label"
        Me.Common_Label.Size = New System.Drawing.Size(102, 18)
        Me.Common_Label.TabIndex = 512
        Me.Common_Label.Text = "Common Apps:"
        Me.Chk_AdobeReader.AutoSize = True
        Me.Chk_AdobeReader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AdobeReader.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AdobeReader.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeReader.Location = New System.Drawing.Point(15, 118)
        Me.Chk_AdobeReader.Name = "Chk_AdobeReader"
        Me.Chk_AdobeReader.Size = New System.Drawing.Size(112, 22)
        Me.Chk_AdobeReader.TabIndex = 525
        Me.Chk_AdobeReader.Tag = "Common"
        Me.Chk_AdobeReader.Text = "Adobe Reader"
        Me.Chk_AdobeReader.UseVisualStyleBackColor = True
        Me.Chk_OracleJavax64.AutoSize = True
        Me.Chk_OracleJavax64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OracleJavax64.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OracleJavax64.ForeColor = System.Drawing.Color.Black
        Me.Chk_OracleJavax64.Location = New System.Drawing.Point(15, 174)
        Me.Chk_OracleJavax64.Name = "Chk_OracleJavax64"
        Me.Chk_OracleJavax64.Size = New System.Drawing.Size(84, 22)
        Me.Chk_OracleJavax64.TabIndex = 521
        Me.Chk_OracleJavax64.Tag = "Common"
        Me.Chk_OracleJavax64.Text = "Java 7 x64"
        Me.Chk_OracleJavax64.UseVisualStyleBackColor = True
        Me.Chk_AdobeShockwave.AutoSize = True
        Me.Chk_AdobeShockwave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AdobeShockwave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AdobeShockwave.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeShockwave.Location = New System.Drawing.Point(15, 146)
        Me.Chk_AdobeShockwave.Name = "Chk_AdobeShockwave"
        Me.Chk_AdobeShockwave.Size = New System.Drawing.Size(137, 22)
        Me.Chk_AdobeShockwave.TabIndex = 526
        Me.Chk_AdobeShockwave.Tag = "Common"
        Me.Chk_AdobeShockwave.Text = "Adobe Shockwave"
        Me.Chk_AdobeShockwave.UseVisualStyleBackColor = True
        Me.Chk_OracleJavax86.AutoSize = True
        Me.Chk_OracleJavax86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OracleJavax86.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OracleJavax86.ForeColor = System.Drawing.Color.Black
        Me.Chk_OracleJavax86.Location = New System.Drawing.Point(15, 202)
        Me.Chk_OracleJavax86.Name = "Chk_OracleJavax86"
        Me.Chk_OracleJavax86.Size = New System.Drawing.Size(84, 22)
        Me.Chk_OracleJavax86.TabIndex = 522
        Me.Chk_OracleJavax86.Tag = "Common"
        Me.Chk_OracleJavax86.Text = "Java 7 x86"
        Me.Chk_OracleJavax86.UseVisualStyleBackColor = True
        Me.Chk_AdobeFlashPlayer.AutoSize = True
        Me.Chk_AdobeFlashPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AdobeFlashPlayer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AdobeFlashPlayer.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeFlashPlayer.Location = New System.Drawing.Point(15, 90)
        Me.Chk_AdobeFlashPlayer.Name = "Chk_AdobeFlashPlayer"
        Me.Chk_AdobeFlashPlayer.Size = New System.Drawing.Size(142, 22)
        Me.Chk_AdobeFlashPlayer.TabIndex = 524
        Me.Chk_AdobeFlashPlayer.Tag = "Common"
        Me.Chk_AdobeFlashPlayer.Text = "Adobe Flash Player"
        Me.Chk_AdobeFlashPlayer.UseVisualStyleBackColor = True
        Me.Chk_AdobeFlashPlugin.AutoSize = True
        Me.Chk_AdobeFlashPlugin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AdobeFlashPlugin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AdobeFlashPlugin.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeFlashPlugin.Location = New System.Drawing.Point(15, 62)
        Me.Chk_AdobeFlashPlugin.Name = "Chk_AdobeFlashPlugin"
        Me.Chk_AdobeFlashPlugin.Size = New System.Drawing.Size(142, 22)
        Me.Chk_AdobeFlashPlugin.TabIndex = 523
        Me.Chk_AdobeFlashPlugin.Tag = "Common"
        Me.Chk_AdobeFlashPlugin.Text = "Adobe Flash Plugin"
        Me.Chk_AdobeFlashPlugin.UseVisualStyleBackColor = True
        Me.Chk_AdobeAir.AutoSize = True
        Me.Chk_AdobeAir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_AdobeAir.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_AdobeAir.ForeColor = System.Drawing.Color.Black
        Me.Chk_AdobeAir.Location = New System.Drawing.Point(15, 34)
        Me.Chk_AdobeAir.Name = "Chk_AdobeAir"
        Me.Chk_AdobeAir.Size = New System.Drawing.Size(86, 22)
        Me.Chk_AdobeAir.TabIndex = 513
        Me.Chk_AdobeAir.Tag = "Common"
        Me.Chk_AdobeAir.Text = "Adobe Air"
        Me.Chk_AdobeAir.UseVisualStyleBackColor = True
        Me.Chk_MSSilverlight.AutoSize = True
        Me.Chk_MSSilverlight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MSSilverlight.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MSSilverlight.ForeColor = System.Drawing.Color.Black
        Me.Chk_MSSilverlight.Location = New System.Drawing.Point(15, 286)
        Me.Chk_MSSilverlight.Name = "Chk_MSSilverlight"
        Me.Chk_MSSilverlight.Size = New System.Drawing.Size(87, 22)
        Me.Chk_MSSilverlight.TabIndex = 528
        Me.Chk_MSSilverlight.Tag = "Common"
        Me.Chk_MSSilverlight.Text = "Silverlight"
        Me.Chk_MSSilverlight.UseVisualStyleBackColor = True
        Me.UpdateBtnImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateBtnImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.UpdateBtnImage.Image = My.Resources.Resources.Good
        Me.UpdateBtnImage.Location = New System.Drawing.Point(545, 436)
        Me.UpdateBtnImage.Name = "UpdateBtnImage"
        Me.UpdateBtnImage.Size = New System.Drawing.Size(22, 20)
        Me.UpdateBtnImage.TabIndex = 102
        Me.UpdateBtnImage.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(804, 476)
        Me.Controls.Add(Me.AppPanel)
        Me.Controls.Add(Me.SoftwareSearch)
        Me.Controls.Add(Me.UpdateBtnImage)
        Me.Controls.Add(Me.BannerPanel)
        Me.Controls.Add(Me.CHKBTN)
        Me.Controls.Add(Me.updateprogressbar)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BTN)
        Me.Controls.Add(Me.CLOSEBTN)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(820, 515)
        Me.Name = "VELVEREN"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RallaTix Updater"
        Me.TransparencyKey = System.Drawing.SystemColors.HotTrack
        Me.SysTrayMenu.ResumeLayout(False)
        Me.ProgramMenuStrip.ResumeLayout(False)
        Me.StartupMenuStrip.ResumeLayout(False)
        Me.About.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.VersionBox.ResumeLayout(False)
        Me.ScheduleTab.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.WindowsUpdateBox.ResumeLayout(False)
        Me.WindowsUpdateBox.PerformLayout()
        Me.ModeGroupBox.ResumeLayout(False)
        Me.ModeGroupBox.PerformLayout()
        Me.ScheduleGroup.ResumeLayout(False)
        Me.ScheduleGroup.PerformLayout()
        Me.Uninstaller.ResumeLayout(False)
        Me.Uninstaller.PerformLayout()
        CType(Me.PicUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_Search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Uninstall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UpdateStatusTab.ResumeLayout(False)
        CType(Me.Loading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RTBRightClick.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.OptionsTab.ResumeLayout(False)
        Me.OptionsTab.PerformLayout()
        Me.Panel_Skip.ResumeLayout(False)
        Me.Panel_Skip.PerformLayout()
        CType(Me.LogPathPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Website.ResumeLayout(False)
        Me.BannerPanel.ResumeLayout(False)
        Me.BannerPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdatesInstalledIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGOICON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdatesNeededIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AppPanel.ResumeLayout(False)
        Me.AppPanel.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommonSoftware, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBtnImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
