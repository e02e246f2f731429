Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VELVEREN))
        '
        'BTN_SCHEDULECLEAR
        '
        Me.BTN_SCHEDULECLEAR.Location = New System.Drawing.Point(3, 231)
        Me.BTN_SCHEDULECLEAR.Name = "BTN_SCHEDULECLEAR"
        Me.BTN_SCHEDULECLEAR.Size = New System.Drawing.Size(107, 27)
        Me.BTN_SCHEDULECLEAR.TabIndex = 5
        Me.BTN_SCHEDULECLEAR.Text = "Clear Settings"
        Me.BTN_SCHEDULECLEAR.UseVisualStyleBackColor = True
        '
        'WindowsUpdateBox
        '
        Me.WindowsUpdateBox.Controls.Add(Me.RB_WinUpdateNo)
        Me.WindowsUpdateBox.Controls.Add(Me.RB_WinUpdateYes)
        Me.WindowsUpdateBox.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.WindowsUpdateBox.Location = New System.Drawing.Point(251, 114)
        Me.WindowsUpdateBox.Name = "WindowsUpdateBox"
        Me.WindowsUpdateBox.Size = New System.Drawing.Size(238, 41)
        Me.WindowsUpdateBox.TabIndex = 4
        Me.WindowsUpdateBox.TabStop = False
        Me.WindowsUpdateBox.Text = "Include Windows Update?"
        '
        'RB_WinUpdateNo
        '
        Me.RB_WinUpdateNo.AutoSize = True
        Me.RB_WinUpdateNo.Location = New System.Drawing.Point(56, 17)
        Me.RB_WinUpdateNo.Name = "RB_WinUpdateNo"
        Me.RB_WinUpdateNo.Size = New System.Drawing.Size(44, 22)
        Me.RB_WinUpdateNo.TabIndex = 3
        Me.RB_WinUpdateNo.TabStop = True
        Me.RB_WinUpdateNo.Text = "No"
        Me.RB_WinUpdateNo.UseVisualStyleBackColor = True
        '
        'RB_WinUpdateYes
        '
        Me.RB_WinUpdateYes.AutoSize = True
        Me.RB_WinUpdateYes.Location = New System.Drawing.Point(5, 17)
        Me.RB_WinUpdateYes.Name = "RB_WinUpdateYes"
        Me.RB_WinUpdateYes.Size = New System.Drawing.Size(46, 22)
        Me.RB_WinUpdateYes.TabIndex = 2
        Me.RB_WinUpdateYes.TabStop = True
        Me.RB_WinUpdateYes.Text = "Yes"
        Me.RB_WinUpdateYes.UseVisualStyleBackColor = True
        '
        'ModeGroupBox
        '
        Me.ModeGroupBox.Controls.Add(Me.RB_VisibleMode)
        Me.ModeGroupBox.Controls.Add(Me.RB_SilentMode)
        Me.ModeGroupBox.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.ModeGroupBox.Location = New System.Drawing.Point(3, 114)
        Me.ModeGroupBox.Name = "ModeGroupBox"
        Me.ModeGroupBox.Size = New System.Drawing.Size(247, 41)
        Me.ModeGroupBox.TabIndex = 2
        Me.ModeGroupBox.TabStop = False
        Me.ModeGroupBox.Text = "Run Mode"
        '
        'RB_VisibleMode
        '
        Me.RB_VisibleMode.AutoSize = True
        Me.RB_VisibleMode.Location = New System.Drawing.Point(67, 17)
        Me.RB_VisibleMode.Name = "RB_VisibleMode"
        Me.RB_VisibleMode.Size = New System.Drawing.Size(69, 22)
        Me.RB_VisibleMode.TabIndex = 3
        Me.RB_VisibleMode.TabStop = True
        Me.RB_VisibleMode.Tag = "/auto"
        Me.RB_VisibleMode.Text = "Visible"
        Me.RB_VisibleMode.UseVisualStyleBackColor = True
        '
        'RB_SilentMode
        '
        Me.RB_SilentMode.AutoSize = True
        Me.RB_SilentMode.Location = New System.Drawing.Point(5, 17)
        Me.RB_SilentMode.Name = "RB_SilentMode"
        Me.RB_SilentMode.Size = New System.Drawing.Size(62, 22)
        Me.RB_SilentMode.TabIndex = 2
        Me.RB_SilentMode.TabStop = True
        Me.RB_SilentMode.Tag = "/silent"
        Me.RB_SilentMode.Text = "Silent"
        Me.RB_SilentMode.UseVisualStyleBackColor = True
        '
        'ScheduleGroup
        '
        Me.ScheduleGroup.Controls.Add(Me.RB_1Month)
        Me.ScheduleGroup.Controls.Add(Me.RB_20Day)
        Me.ScheduleGroup.Controls.Add(Me.RB_2Week)
        Me.ScheduleGroup.Controls.Add(Me.RB_2Day)
        Me.ScheduleGroup.Controls.Add(Me.RB_3Day)
        Me.ScheduleGroup.Controls.Add(Me.RB_5Day)
        Me.ScheduleGroup.Controls.Add(Me.RB_1Week)
        Me.ScheduleGroup.Controls.Add(Me.RB_10Day)
        Me.ScheduleGroup.Controls.Add(Me.RB_1Day)
        Me.ScheduleGroup.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.ScheduleGroup.Location = New System.Drawing.Point(3, 10)
        Me.ScheduleGroup.Name = "ScheduleGroup"
        Me.ScheduleGroup.Size = New System.Drawing.Size(486, 90)
        Me.ScheduleGroup.TabIndex = 1
        Me.ScheduleGroup.TabStop = False
        Me.ScheduleGroup.Text = "Run Schedule"
        '
        'RB_1Month
        '
        Me.RB_1Month.AutoSize = True
        Me.RB_1Month.Location = New System.Drawing.Point(316, 67)
        Me.RB_1Month.Name = "RB_1Month"
        Me.RB_1Month.Size = New System.Drawing.Size(114, 22)
        Me.RB_1Month.TabIndex = 12
        Me.RB_1Month.TabStop = True
        Me.RB_1Month.Tag = "30"
        Me.RB_1Month.Text = "Once A Month"
        Me.RB_1Month.UseVisualStyleBackColor = True
        '
        'RB_20Day
        '
        Me.RB_20Day.AutoSize = True
        Me.RB_20Day.Location = New System.Drawing.Point(316, 43)
        Me.RB_20Day.Name = "RB_20Day"
        Me.RB_20Day.Size = New System.Drawing.Size(144, 22)
        Me.RB_20Day.TabIndex = 10
        Me.RB_20Day.TabStop = True
        Me.RB_20Day.Tag = "20"
        Me.RB_20Day.Text = "Once Every 20 Days"
        Me.RB_20Day.UseVisualStyleBackColor = True
        '
        'RB_2Week
        '
        Me.RB_2Week.AutoSize = True
        Me.RB_2Week.Location = New System.Drawing.Point(316, 19)
        Me.RB_2Week.Name = "RB_2Week"
        Me.RB_2Week.Size = New System.Drawing.Size(149, 22)
        Me.RB_2Week.TabIndex = 9
        Me.RB_2Week.TabStop = True
        Me.RB_2Week.Tag = "14"
        Me.RB_2Week.Text = "Once Every 2 Weeks"
        Me.RB_2Week.UseVisualStyleBackColor = True
        '
        'RB_2Day
        '
        Me.RB_2Day.AutoSize = True
        Me.RB_2Day.Location = New System.Drawing.Point(6, 43)
        Me.RB_2Day.Name = "RB_2Day"
        Me.RB_2Day.Size = New System.Drawing.Size(137, 22)
        Me.RB_2Day.TabIndex = 8
        Me.RB_2Day.TabStop = True
        Me.RB_2Day.Tag = "2"
        Me.RB_2Day.Text = "Once Every 2 Days"
        Me.RB_2Day.UseVisualStyleBackColor = True
        '
        'RB_3Day
        '
        Me.RB_3Day.AutoSize = True
        Me.RB_3Day.Location = New System.Drawing.Point(5, 67)
        Me.RB_3Day.Name = "RB_3Day"
        Me.RB_3Day.Size = New System.Drawing.Size(137, 22)
        Me.RB_3Day.TabIndex = 7
        Me.RB_3Day.TabStop = True
        Me.RB_3Day.Tag = "3"
        Me.RB_3Day.Text = "Once Every 3 Days"
        Me.RB_3Day.UseVisualStyleBackColor = True
        '
        'RB_5Day
        '
        Me.RB_5Day.AutoSize = True
        Me.RB_5Day.Location = New System.Drawing.Point(156, 19)
        Me.RB_5Day.Name = "RB_5Day"
        Me.RB_5Day.Size = New System.Drawing.Size(137, 22)
        Me.RB_5Day.TabIndex = 5
        Me.RB_5Day.TabStop = True
        Me.RB_5Day.Tag = "5"
        Me.RB_5Day.Text = "Once Every 5 Days"
        Me.RB_5Day.UseVisualStyleBackColor = True
        '
        'RB_1Week
        '
        Me.RB_1Week.AutoSize = True
        Me.RB_1Week.Location = New System.Drawing.Point(156, 43)
        Me.RB_1Week.Name = "RB_1Week"
        Me.RB_1Week.Size = New System.Drawing.Size(108, 22)
        Me.RB_1Week.TabIndex = 3
        Me.RB_1Week.TabStop = True
        Me.RB_1Week.Tag = "7"
        Me.RB_1Week.Text = "Once A Week"
        Me.RB_1Week.UseVisualStyleBackColor = True
        '
        'RB_10Day
        '
        Me.RB_10Day.AutoSize = True
        Me.RB_10Day.Location = New System.Drawing.Point(156, 67)
        Me.RB_10Day.Name = "RB_10Day"
        Me.RB_10Day.Size = New System.Drawing.Size(144, 22)
        Me.RB_10Day.TabIndex = 2
        Me.RB_10Day.TabStop = True
        Me.RB_10Day.Tag = "10"
        Me.RB_10Day.Text = "Once Every 10 Days"
        Me.RB_10Day.UseVisualStyleBackColor = True
        '
        'RB_1Day
        '
        Me.RB_1Day.AutoSize = True
        Me.RB_1Day.Location = New System.Drawing.Point(6, 19)
        Me.RB_1Day.Name = "RB_1Day"
        Me.RB_1Day.Size = New System.Drawing.Size(117, 22)
        Me.RB_1Day.TabIndex = 1
        Me.RB_1Day.TabStop = True
        Me.RB_1Day.Tag = "1"
        Me.RB_1Day.Text = "Once Everyday"
        Me.RB_1Day.UseVisualStyleBackColor = True
        '
        'BTB_ScheduleSave
        '
        Me.BTB_ScheduleSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTB_ScheduleSave.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.BTB_ScheduleSave.Location = New System.Drawing.Point(402, 231)
        Me.BTB_ScheduleSave.Name = "BTB_ScheduleSave"
        Me.BTB_ScheduleSave.Size = New System.Drawing.Size(87, 27)
        Me.BTB_ScheduleSave.TabIndex = 0
        Me.BTB_ScheduleSave.Text = "Save"
        Me.BTB_ScheduleSave.UseVisualStyleBackColor = True
        '
        'Uninstaller
        '
        Me.Uninstaller.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Uninstaller.Controls.Add(Me.LblShowUpdates)
        Me.Uninstaller.Controls.Add(Me.LblExport)
        Me.Uninstaller.Controls.Add(Me.LblDelete)
        Me.Uninstaller.Controls.Add(Me.LblRefresh)
        Me.Uninstaller.Controls.Add(Me.LblSearch)
        Me.Uninstaller.Controls.Add(Me.LBL_NormalUninstall)
        Me.Uninstaller.Controls.Add(Me.PicUpdates)
        Me.Uninstaller.Controls.Add(Me.PicExport)
        Me.Uninstaller.Controls.Add(Me.PicDelete)
        Me.Uninstaller.Controls.Add(Me.PicRefresh)
        Me.Uninstaller.Controls.Add(Me.PIC_Search)
        Me.Uninstaller.Controls.Add(Me.Uninstall)
        Me.Uninstaller.Controls.Add(Me.ListView2)
        Me.Uninstaller.Location = New System.Drawing.Point(4, 28)
        Me.Uninstaller.Name = "Uninstaller"
        Me.Uninstaller.Size = New System.Drawing.Size(507, 338)
        Me.Uninstaller.TabIndex = 3
        Me.Uninstaller.Text = "Uninstaller"
        '
        'LblShowUpdates
        '
        Me.LblShowUpdates.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblShowUpdates.AutoSize = True
        Me.LblShowUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblShowUpdates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblShowUpdates.ForeColor = System.Drawing.Color.Black
        Me.LblShowUpdates.Location = New System.Drawing.Point(449, 217)
        Me.LblShowUpdates.Name = "LblShowUpdates"
        Me.LblShowUpdates.Size = New System.Drawing.Size(55, 14)
        Me.LblShowUpdates.TabIndex = 109
        Me.LblShowUpdates.Text = "Show All"
        '
        'LblExport
        '
        Me.LblExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblExport.AutoSize = True
        Me.LblExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblExport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblExport.ForeColor = System.Drawing.Color.Black
        Me.LblExport.Location = New System.Drawing.Point(449, 262)
        Me.LblExport.Name = "LblExport"
        Me.LblExport.Size = New System.Drawing.Size(42, 14)
        Me.LblExport.TabIndex = 107
        Me.LblExport.Text = "Export"
        '
        'LblDelete
        '
        Me.LblDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblDelete.AutoSize = True
        Me.LblDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblDelete.ForeColor = System.Drawing.Color.Black
        Me.LblDelete.Location = New System.Drawing.Point(449, 172)
        Me.LblDelete.Name = "LblDelete"
        Me.LblDelete.Size = New System.Drawing.Size(42, 14)
        Me.LblDelete.TabIndex = 105
        Me.LblDelete.Text = "Delete"
        '
        'LblRefresh
        '
        Me.LblRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblRefresh.AutoSize = True
        Me.LblRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblRefresh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblRefresh.ForeColor = System.Drawing.Color.Black
        Me.LblRefresh.Location = New System.Drawing.Point(449, 127)
        Me.LblRefresh.Name = "LblRefresh"
        Me.LblRefresh.Size = New System.Drawing.Size(51, 14)
        Me.LblRefresh.TabIndex = 103
        Me.LblRefresh.Text = "Refresh"
        '
        'LblSearch
        '
        Me.LblSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblSearch.AutoSize = True
        Me.LblSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblSearch.ForeColor = System.Drawing.Color.Black
        Me.LblSearch.Location = New System.Drawing.Point(449, 82)
        Me.LblSearch.Name = "LblSearch"
        Me.LblSearch.Size = New System.Drawing.Size(45, 14)
        Me.LblSearch.TabIndex = 101
        Me.LblSearch.Text = "Search"
        '
        'LBL_NormalUninstall
        '
        Me.LBL_NormalUninstall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBL_NormalUninstall.AutoSize = True
        Me.LBL_NormalUninstall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBL_NormalUninstall.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LBL_NormalUninstall.ForeColor = System.Drawing.Color.Black
        Me.LBL_NormalUninstall.Location = New System.Drawing.Point(452, 32)
        Me.LBL_NormalUninstall.Name = "LBL_NormalUninstall"
        Me.LBL_NormalUninstall.Size = New System.Drawing.Size(54, 14)
        Me.LBL_NormalUninstall.TabIndex = 99
        Me.LBL_NormalUninstall.Text = "Uninstall"
        '
        'PicUpdates
        '
        Me.PicUpdates.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicUpdates.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PicUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicUpdates.Image = Global.RallaTix.My.Resources.Resources.winupdate25
        Me.PicUpdates.Location = New System.Drawing.Point(452, 189)
        Me.PicUpdates.Name = "PicUpdates"
        Me.PicUpdates.Size = New System.Drawing.Size(25, 25)
        Me.PicUpdates.TabIndex = 108
        Me.PicUpdates.TabStop = False
        '
        'PicExport
        '
        Me.PicExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicExport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PicExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicExport.Image = Global.RallaTix.My.Resources.Resources.export25
        Me.PicExport.Location = New System.Drawing.Point(452, 234)
        Me.PicExport.Name = "PicExport"
        Me.PicExport.Size = New System.Drawing.Size(25, 25)
        Me.PicExport.TabIndex = 106
        Me.PicExport.TabStop = False
        '
        'PicDelete
        '
        Me.PicDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PicDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDelete.Image = Global.RallaTix.My.Resources.Resources.Delete25
        Me.PicDelete.Location = New System.Drawing.Point(452, 144)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(25, 25)
        Me.PicDelete.TabIndex = 104
        Me.PicDelete.TabStop = False
        '
        'PicRefresh
        '
        Me.PicRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PicRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRefresh.Image = Global.RallaTix.My.Resources.Resources.Refresh25
        Me.PicRefresh.Location = New System.Drawing.Point(452, 99)
        Me.PicRefresh.Name = "PicRefresh"
        Me.PicRefresh.Size = New System.Drawing.Size(25, 25)
        Me.PicRefresh.TabIndex = 102
        Me.PicRefresh.TabStop = False
        '
        'PIC_Search
        '
        Me.PIC_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PIC_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PIC_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PIC_Search.Image = Global.RallaTix.My.Resources.Resources.search25
        Me.PIC_Search.Location = New System.Drawing.Point(452, 54)
        Me.PIC_Search.Name = "PIC_Search"
        Me.PIC_Search.Size = New System.Drawing.Size(25, 25)
        Me.PIC_Search.TabIndex = 100
        Me.PIC_Search.TabStop = False
        '
        'Uninstall
        '
        Me.Uninstall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Uninstall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Uninstall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Uninstall.Image = CType(resources.GetObject("Uninstall.Image"), System.Drawing.Image)
        Me.Uninstall.Location = New System.Drawing.Point(452, 4)
        Me.Uninstall.Name = "Uninstall"
        Me.Uninstall.Size = New System.Drawing.Size(25, 25)
        Me.Uninstall.TabIndex = 98
        Me.Uninstall.TabStop = False
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.ListView2.Location = New System.Drawing.Point(-4, 0)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(447, 345)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'UpdateStatusTab
        '
        Me.UpdateStatusTab.Controls.Add(Me.Loading)
        Me.UpdateStatusTab.Controls.Add(Me.RTB)
        Me.UpdateStatusTab.Location = New System.Drawing.Point(4, 28)
        Me.UpdateStatusTab.Name = "UpdateStatusTab"
        Me.UpdateStatusTab.Padding = New System.Windows.Forms.Padding(3)
        Me.UpdateStatusTab.Size = New System.Drawing.Size(507, 338)
        Me.UpdateStatusTab.TabIndex = 0
        Me.UpdateStatusTab.Text = "Update Status"
        Me.UpdateStatusTab.UseVisualStyleBackColor = True
        '
        'Loading
        '
        Me.Loading.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Loading.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Loading.Image = Global.RallaTix.My.Resources.Resources.Loading
        Me.Loading.Location = New System.Drawing.Point(465, 311)
        Me.Loading.Name = "Loading"
        Me.Loading.Size = New System.Drawing.Size(20, 20)
        Me.Loading.TabIndex = 97
        Me.Loading.TabStop = False
        Me.Loading.Visible = False
        '
        'RTB
        '
        Me.RTB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.RTB.ContextMenuStrip = Me.RTBRightClick
        Me.RTB.DetectUrls = False
        Me.RTB.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.RTB.Location = New System.Drawing.Point(-3, 0)
        Me.RTB.Name = "RTB"
        Me.RTB.ReadOnly = True
        Me.RTB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTB.Size = New System.Drawing.Size(515, 342)
        Me.RTB.TabIndex = 96
        Me.RTB.Text = ""
        '
        'RTBRightClick
        '
        Me.RTBRightClick.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RTBRightClick.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.RTBRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TstToolStripMenuItem, Me.ToolStripSeparator5, Me.CopySelectedTextToolStripMenuItem})
        Me.RTBRightClick.Name = "RTBRightClick"
        Me.RTBRightClick.Size = New System.Drawing.Size(180, 54)
        '
        'TstToolStripMenuItem
        '
        Me.TstToolStripMenuItem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TstToolStripMenuItem.Name = "TstToolStripMenuItem"
        Me.TstToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.TstToolStripMenuItem.Text = "Copy All Text"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(176, 6)
        '
        'CopySelectedTextToolStripMenuItem
        '
        Me.CopySelectedTextToolStripMenuItem.Name = "CopySelectedTextToolStripMenuItem"
        Me.CopySelectedTextToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CopySelectedTextToolStripMenuItem.Text = "Copy Selected Text"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 948)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 18)
        Me.Label4.TabIndex = 531
        Me.Label4.Text = "Utilities:"
        '
        'Chk_ProcessHacker
        '
        Me.Chk_ProcessHacker.AutoSize = True
        Me.Chk_ProcessHacker.FlatAppearance.BorderSize = 0
        Me.Chk_ProcessHacker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_ProcessHacker.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_ProcessHacker.ForeColor = System.Drawing.Color.Black
        Me.Chk_ProcessHacker.Location = New System.Drawing.Point(15, 1308)
        Me.Chk_ProcessHacker.Name = "Chk_ProcessHacker"
        Me.Chk_ProcessHacker.Size = New System.Drawing.Size(116, 22)
        Me.Chk_ProcessHacker.TabIndex = 533
        Me.Chk_ProcessHacker.Tag = "Utilities"
        Me.Chk_ProcessHacker.Text = "Process Hacker"
        Me.Chk_ProcessHacker.UseVisualStyleBackColor = True
        '
        'Chk_PureSync
        '
        Me.Chk_PureSync.AutoSize = True
        Me.Chk_PureSync.FlatAppearance.BorderSize = 0
        Me.Chk_PureSync.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_PureSync.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PureSync.ForeColor = System.Drawing.Color.Black
        Me.Chk_PureSync.Location = New System.Drawing.Point(15, 1336)
        Me.Chk_PureSync.Name = "Chk_PureSync"
        Me.Chk_PureSync.Size = New System.Drawing.Size(81, 22)
        Me.Chk_PureSync.TabIndex = 534
        Me.Chk_PureSync.Tag = "Utilities"
        Me.Chk_PureSync.Text = "PureSync"
        Me.Chk_PureSync.UseVisualStyleBackColor = True
        '
        'Chk_HWMonitor
        '
        Me.Chk_HWMonitor.AutoSize = True
        Me.Chk_HWMonitor.FlatAppearance.BorderSize = 0
        Me.Chk_HWMonitor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_HWMonitor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_HWMonitor.ForeColor = System.Drawing.Color.Black
        Me.Chk_HWMonitor.Location = New System.Drawing.Point(15, 1224)
        Me.Chk_HWMonitor.Name = "Chk_HWMonitor"
        Me.Chk_HWMonitor.Size = New System.Drawing.Size(96, 22)
        Me.Chk_HWMonitor.TabIndex = 520
        Me.Chk_HWMonitor.Tag = "Utilities"
        Me.Chk_HWMonitor.Text = "HWMonitor"
        Me.Chk_HWMonitor.UseVisualStyleBackColor = True
        '
        'SelectUtilities
        '
        Me.SelectUtilities.AutoSize = True
        Me.SelectUtilities.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectUtilities.ForeColor = System.Drawing.Color.Black
        Me.SelectUtilities.Location = New System.Drawing.Point(99, 948)
        Me.SelectUtilities.Name = "SelectUtilities"
        Me.SelectUtilities.Size = New System.Drawing.Size(65, 18)
        Me.SelectUtilities.TabIndex = 644
        Me.SelectUtilities.Text = "Check All"
        '
        'Chk_WiseRegistryCleaner
        '
        Me.Chk_WiseRegistryCleaner.AutoSize = True
        Me.Chk_WiseRegistryCleaner.FlatAppearance.BorderSize = 0
        Me.Chk_WiseRegistryCleaner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WiseRegistryCleaner.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WiseRegistryCleaner.ForeColor = System.Drawing.Color.Black
        Me.Chk_WiseRegistryCleaner.Location = New System.Drawing.Point(15, 1616)
        Me.Chk_WiseRegistryCleaner.Name = "Chk_WiseRegistryCleaner"
        Me.Chk_WiseRegistryCleaner.Size = New System.Drawing.Size(159, 22)
        Me.Chk_WiseRegistryCleaner.TabIndex = 642
        Me.Chk_WiseRegistryCleaner.Tag = "Utilities"
        Me.Chk_WiseRegistryCleaner.Text = "Wise Registry Cleaner"
        Me.Chk_WiseRegistryCleaner.UseVisualStyleBackColor = True
        '
        'Chk_Revo
        '
        Me.Chk_Revo.AutoSize = True
        Me.Chk_Revo.FlatAppearance.BorderSize = 0
        Me.Chk_Revo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Revo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Revo.ForeColor = System.Drawing.Color.Black
        Me.Chk_Revo.Location = New System.Drawing.Point(15, 1364)
        Me.Chk_Revo.Name = "Chk_Revo"
        Me.Chk_Revo.Size = New System.Drawing.Size(126, 22)
        Me.Chk_Revo.TabIndex = 536
        Me.Chk_Revo.Tag = "Utilities"
        Me.Chk_Revo.Text = "Revo Uninstaller"
        Me.Chk_Revo.UseVisualStyleBackColor = True
        '
        'Chk_SimpleSystemTweaker
        '
        Me.Chk_SimpleSystemTweaker.AutoSize = True
        Me.Chk_SimpleSystemTweaker.FlatAppearance.BorderSize = 0
        Me.Chk_SimpleSystemTweaker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_SimpleSystemTweaker.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SimpleSystemTweaker.ForeColor = System.Drawing.Color.Black
        Me.Chk_SimpleSystemTweaker.Location = New System.Drawing.Point(15, 1392)
        Me.Chk_SimpleSystemTweaker.Name = "Chk_SimpleSystemTweaker"
        Me.Chk_SimpleSystemTweaker.Size = New System.Drawing.Size(170, 22)
        Me.Chk_SimpleSystemTweaker.TabIndex = 537
        Me.Chk_SimpleSystemTweaker.Tag = "Utilities"
        Me.Chk_SimpleSystemTweaker.Text = "Simple System Tweaker"
        Me.Chk_SimpleSystemTweaker.UseVisualStyleBackColor = True
        '
        'Chk_CPUZ
        '
        Me.Chk_CPUZ.AutoSize = True
        Me.Chk_CPUZ.FlatAppearance.BorderSize = 0
        Me.Chk_CPUZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_CPUZ.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_CPUZ.ForeColor = System.Drawing.Color.Black
        Me.Chk_CPUZ.Location = New System.Drawing.Point(15, 1084)
        Me.Chk_CPUZ.Name = "Chk_CPUZ"
        Me.Chk_CPUZ.Size = New System.Drawing.Size(61, 22)
        Me.Chk_CPUZ.TabIndex = 519
        Me.Chk_CPUZ.Tag = "Utilities"
        Me.Chk_CPUZ.Text = "CPU-Z"
        Me.Chk_CPUZ.UseVisualStyleBackColor = True
        '
        'Chk_WhoCrashed
        '
        Me.Chk_WhoCrashed.AutoSize = True
        Me.Chk_WhoCrashed.FlatAppearance.BorderSize = 0
        Me.Chk_WhoCrashed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WhoCrashed.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WhoCrashed.ForeColor = System.Drawing.Color.Black
        Me.Chk_WhoCrashed.Location = New System.Drawing.Point(15, 1504)
        Me.Chk_WhoCrashed.Name = "Chk_WhoCrashed"
        Me.Chk_WhoCrashed.Size = New System.Drawing.Size(103, 22)
        Me.Chk_WhoCrashed.TabIndex = 539
        Me.Chk_WhoCrashed.Tag = "Utilities"
        Me.Chk_WhoCrashed.Text = "WhoCrashed"
        Me.Chk_WhoCrashed.UseVisualStyleBackColor = True
        '
        'SelectMediaTools
        '
        Me.SelectMediaTools.AutoSize = True
        Me.SelectMediaTools.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMediaTools.ForeColor = System.Drawing.Color.Black
        Me.SelectMediaTools.Location = New System.Drawing.Point(134, 1647)
        Me.SelectMediaTools.Name = "SelectMediaTools"
        Me.SelectMediaTools.Size = New System.Drawing.Size(65, 18)
        Me.SelectMediaTools.TabIndex = 646
        Me.SelectMediaTools.Text = "Check All"
        '
        'Chk_FreeDownloadManager
        '
        Me.Chk_FreeDownloadManager.AutoSize = True
        Me.Chk_FreeDownloadManager.FlatAppearance.BorderSize = 0
        Me.Chk_FreeDownloadManager.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_FreeDownloadManager.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_FreeDownloadManager.ForeColor = System.Drawing.Color.Black
        Me.Chk_FreeDownloadManager.Location = New System.Drawing.Point(15, 1140)
        Me.Chk_FreeDownloadManager.Name = "Chk_FreeDownloadManager"
        Me.Chk_FreeDownloadManager.Size = New System.Drawing.Size(175, 22)
        Me.Chk_FreeDownloadManager.TabIndex = 632
        Me.Chk_FreeDownloadManager.Tag = "Utilities"
        Me.Chk_FreeDownloadManager.Text = "Free Download Manager"
        Me.Chk_FreeDownloadManager.UseVisualStyleBackColor = True
        '
        'Chk_WindowsRepair
        '
        Me.Chk_WindowsRepair.AutoSize = True
        Me.Chk_WindowsRepair.FlatAppearance.BorderSize = 0
        Me.Chk_WindowsRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_WindowsRepair.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_WindowsRepair.ForeColor = System.Drawing.Color.Black
        Me.Chk_WindowsRepair.Location = New System.Drawing.Point(15, 1532)
        Me.Chk_WindowsRepair.Name = "Chk_WindowsRepair"
        Me.Chk_WindowsRepair.Size = New System.Drawing.Size(125, 22)
        Me.Chk_WindowsRepair.TabIndex = 540
        Me.Chk_WindowsRepair.Tag = "Utilities"
        Me.Chk_WindowsRepair.Text = "Windows Repair"
        Me.Chk_WindowsRepair.UseVisualStyleBackColor = True
        '
        'Chk_FoxitReader
        '
        Me.Chk_FoxitReader.AutoSize = True
        Me.Chk_FoxitReader.FlatAppearance.BorderSize = 0
        Me.Chk_FoxitReader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_FoxitReader.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_FoxitReader.ForeColor = System.Drawing.Color.Black
        Me.Chk_FoxitReader.Location = New System.Drawing.Point(15, 1756)
        Me.Chk_FoxitReader.Name = "Chk_FoxitReader"
        Me.Chk_FoxitReader.Size = New System.Drawing.Size(102, 22)
        Me.Chk_FoxitReader.TabIndex = 640
        Me.Chk_FoxitReader.Tag = "MediaTools"
        Me.Chk_FoxitReader.Text = "Foxit Reader"
        Me.Chk_FoxitReader.UseVisualStyleBackColor = True
        '
        'Chk_DAEMONToolsLite
        '
        Me.Chk_DAEMONToolsLite.AutoSize = True
        Me.Chk_DAEMONToolsLite.FlatAppearance.BorderSize = 0
        Me.Chk_DAEMONToolsLite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_DAEMONToolsLite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_DAEMONToolsLite.ForeColor = System.Drawing.Color.Black
        Me.Chk_DAEMONToolsLite.Location = New System.Drawing.Point(15, 1700)
        Me.Chk_DAEMONToolsLite.Name = "Chk_DAEMONToolsLite"
        Me.Chk_DAEMONToolsLite.Size = New System.Drawing.Size(139, 22)
        Me.Chk_DAEMONToolsLite.TabIndex = 633
        Me.Chk_DAEMONToolsLite.Tag = "MediaTools"
        Me.Chk_DAEMONToolsLite.Text = "DAEMONToolsLite "
        Me.Chk_DAEMONToolsLite.UseVisualStyleBackColor = True
        '
        'Chk_OpenOffice
        '
        Me.Chk_OpenOffice.AutoSize = True
        Me.Chk_OpenOffice.FlatAppearance.BorderSize = 0
        Me.Chk_OpenOffice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_OpenOffice.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_OpenOffice.ForeColor = System.Drawing.Color.Black
        Me.Chk_OpenOffice.Location = New System.Drawing.Point(15, 1896)
        Me.Chk_OpenOffice.Name = "Chk_OpenOffice"
        Me.Chk_OpenOffice.Size = New System.Drawing.Size(118, 22)
        Me.Chk_OpenOffice.TabIndex = 639
        Me.Chk_OpenOffice.Tag = "MediaTools"
        Me.Chk_OpenOffice.Text = "OpenOffice.org"
        Me.Chk_OpenOffice.UseVisualStyleBackColor = True
        '
        'Chk_GlaryUtilities
        '
        Me.Chk_GlaryUtilities.AutoSize = True
        Me.Chk_GlaryUtilities.FlatAppearance.BorderSize = 0
        Me.Chk_GlaryUtilities.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_GlaryUtilities.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_GlaryUtilities.ForeColor = System.Drawing.Color.Black
        Me.Chk_GlaryUtilities.Location = New System.Drawing.Point(15, 1168)
        Me.Chk_GlaryUtilities.Name = "Chk_GlaryUtilities"
        Me.Chk_GlaryUtilities.Size = New System.Drawing.Size(106, 22)
        Me.Chk_GlaryUtilities.TabIndex = 518
        Me.Chk_GlaryUtilities.Tag = "Utilities"
        Me.Chk_GlaryUtilities.Text = "Glary Utilities"
        Me.Chk_GlaryUtilities.UseVisualStyleBackColor = True
        '
        'CHk_CCleaner
        '
        Me.CHk_CCleaner.AutoSize = True
        Me.CHk_CCleaner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CHk_CCleaner.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHk_CCleaner.ForeColor = System.Drawing.Color.Black
        Me.CHk_CCleaner.Location = New System.Drawing.Point(15, 1028)
        Me.CHk_CCleaner.Name = "CHk_CCleaner"
        Me.CHk_CCleaner.Size = New System.Drawing.Size(80, 22)
        Me.CHk_CCleaner.TabIndex = 514
        Me.CHk_CCleaner.Tag = "Utilities"
        Me.CHk_CCleaner.Text = "CCleaner"
        Me.CHk_CCleaner.UseVisualStyleBackColor = True
        '
        'Chk_Launchy
        '
        Me.Chk_Launchy.AutoSize = True
        Me.Chk_Launchy.FlatAppearance.BorderSize = 0
        Me.Chk_Launchy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Launchy.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Launchy.ForeColor = System.Drawing.Color.Black
        Me.Chk_Launchy.Location = New System.Drawing.Point(15, 1252)
        Me.Chk_Launchy.Name = "Chk_Launchy"
        Me.Chk_Launchy.Size = New System.Drawing.Size(74, 22)
        Me.Chk_Launchy.TabIndex = 517
        Me.Chk_Launchy.Tag = "Utilities"
        Me.Chk_Launchy.Text = "Launchy"
        Me.Chk_Launchy.UseVisualStyleBackColor = True
        '
        'Chk_CDBurnerXP
        '
        Me.Chk_CDBurnerXP.AutoSize = True
        Me.Chk_CDBurnerXP.FlatAppearance.BorderSize = 0
        Me.Chk_CDBurnerXP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_CDBurnerXP.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_CDBurnerXP.ForeColor = System.Drawing.Color.Black
        Me.Chk_CDBurnerXP.Location = New System.Drawing.Point(15, 1672)
        Me.Chk_CDBurnerXP.Name = "Chk_CDBurnerXP"
        Me.Chk_CDBurnerXP.Size = New System.Drawing.Size(99, 22)
        Me.Chk_CDBurnerXP.TabIndex = 547
        Me.Chk_CDBurnerXP.Tag = "MediaTools"
        Me.Chk_CDBurnerXP.Text = "CDBurnerXP"
        Me.Chk_CDBurnerXP.UseVisualStyleBackColor = True
        '
        'Chk_Evernote
        '
        Me.Chk_Evernote.AutoSize = True
        Me.Chk_Evernote.FlatAppearance.BorderSize = 0
        Me.Chk_Evernote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Evernote.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Evernote.ForeColor = System.Drawing.Color.Black
        Me.Chk_Evernote.Location = New System.Drawing.Point(15, 1728)
        Me.Chk_Evernote.Name = "Chk_Evernote"
        Me.Chk_Evernote.Size = New System.Drawing.Size(80, 22)
        Me.Chk_Evernote.TabIndex = 545
        Me.Chk_Evernote.Tag = "MediaTools"
        Me.Chk_Evernote.Text = "Evernote"
        Me.Chk_Evernote.UseVisualStyleBackColor = True
        '
        'Chk_LibreOffice
        '
        Me.Chk_LibreOffice.AutoSize = True
        Me.Chk_LibreOffice.FlatAppearance.BorderSize = 0
        Me.Chk_LibreOffice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_LibreOffice.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_LibreOffice.ForeColor = System.Drawing.Color.Black
        Me.Chk_LibreOffice.Location = New System.Drawing.Point(15, 1868)
        Me.Chk_LibreOffice.Name = "Chk_LibreOffice"
        Me.Chk_LibreOffice.Size = New System.Drawing.Size(91, 22)
        Me.Chk_LibreOffice.TabIndex = 550
        Me.Chk_LibreOffice.Tag = "MediaTools"
        Me.Chk_LibreOffice.Text = "LibreOffice"
        Me.Chk_LibreOffice.UseVisualStyleBackColor = True
        '
        'Chk_FeedDemon
        '
        Me.Chk_FeedDemon.AutoSize = True
        Me.Chk_FeedDemon.FlatAppearance.BorderSize = 0
        Me.Chk_FeedDemon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_FeedDemon.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_FeedDemon.ForeColor = System.Drawing.Color.Black
        Me.Chk_FeedDemon.Location = New System.Drawing.Point(15, 1840)
        Me.Chk_FeedDemon.Name = "Chk_FeedDemon"
        Me.Chk_FeedDemon.Size = New System.Drawing.Size(100, 22)
        Me.Chk_FeedDemon.TabIndex = 544
        Me.Chk_FeedDemon.Tag = "MediaTools"
        Me.Chk_FeedDemon.Text = "FeedDemon"
        Me.Chk_FeedDemon.UseVisualStyleBackColor = True
        '
        'Chk_PNotes
        '
        Me.Chk_PNotes.AutoSize = True
        Me.Chk_PNotes.FlatAppearance.BorderSize = 0
        Me.Chk_PNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_PNotes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PNotes.ForeColor = System.Drawing.Color.Black
        Me.Chk_PNotes.Location = New System.Drawing.Point(15, 1952)
        Me.Chk_PNotes.Name = "Chk_PNotes"
        Me.Chk_PNotes.Size = New System.Drawing.Size(69, 22)
        Me.Chk_PNotes.TabIndex = 571
        Me.Chk_PNotes.Tag = "MediaTools"
        Me.Chk_PNotes.Text = "PNotes"
        Me.Chk_PNotes.UseVisualStyleBackColor = True
        '
        'Chk_Imgburn
        '
        Me.Chk_Imgburn.AutoSize = True
        Me.Chk_Imgburn.FlatAppearance.BorderSize = 0
        Me.Chk_Imgburn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_Imgburn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Imgburn.ForeColor = System.Drawing.Color.Black
        Me.Chk_Imgburn.Location = New System.Drawing.Point(15, 1784)
        Me.Chk_Imgburn.Name = "Chk_Imgburn"
        Me.Chk_Imgburn.Size = New System.Drawing.Size(76, 22)
        Me.Chk_Imgburn.TabIndex = 566
        Me.Chk_Imgburn.Tag = "MediaTools"
        Me.Chk_Imgburn.Text = "Imgburn"
        Me.Chk_Imgburn.UseVisualStyleBackColor = True
        '
        'Chk_PDFedit
        '
        Me.Chk_PDFedit.AutoSize = True
        Me.Chk_PDFedit.FlatAppearance.BorderSize = 0
        Me.Chk_PDFedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_PDFedit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_PDFedit.ForeColor = System.Drawing.Color.Black
        Me.Chk_PDFedit.Location = New System.Drawing.Point(15, 1924)
        Me.Chk_PDFedit.Name = "Chk_PDFedit"
        Me.Chk_PDFedit.Size = New System.Drawing.Size(73, 22)
        Me.Chk_PDFedit.TabIndex = 570
        Me.Chk_PDFedit.Tag = "MediaTools"
        Me.Chk_PDFedit.Text = "PDFedit"
        Me.Chk_PDFedit.UseVisualStyleBackColor = True
        '
        'Chk_MagicISOCHK
        '
        Me.Chk_MagicISOCHK.AutoSize = True
        Me.Chk_MagicISOCHK.FlatAppearance.BorderSize = 0
        Me.Chk_MagicISOCHK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chk_MagicISOCHK.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_MagicISOCHK.ForeColor = System.Drawing.Color.Black
        Me.Chk_MagicISOCHK.Location = New System.Drawing.Point(15, 1812)
        Me.Chk_MagicISOCHK.Name = "Chk_MagicISOCHK"
        Me.Chk_MagicISOCHK.Size = New System.Drawing.Size(84, 22)
        Me.Chk_MagicISOCHK.TabIndex = 567
        Me.Chk_MagicISOCHK.Tag = "MediaTools"
        Me.Chk_MagicISOCHK.Text = "Magic ISO"
        Me.Chk_MagicISOCHK.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(29, 1647)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 18)
        Me.Label7.TabIndex = 564
        Me.Label7.Text = "Media Tools:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.UpdateStatusTab)
        Me.TabControl1.Controls.Add(Me.OptionsTab)
        Me.TabControl1.Controls.Add(Me.Uninstaller)
        Me.TabControl1.Controls.Add(Me.ScheduleTab)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Controls.Add(Me.Website)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(277, 58)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(515, 370)
        Me.TabControl1.TabIndex = 100
        '
        'OptionsTab
        '
        Me.OptionsTab.AutoScroll = True
        Me.OptionsTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.OptionsTab.Controls.Add(Me.Disableinitialwindowsupdatescan_chk)
        Me.OptionsTab.Controls.Add(Me.DesktopShortcut_Chk)
        Me.OptionsTab.Controls.Add(Me.Button1)
        Me.OptionsTab.Controls.Add(Me.BTN_Export)
        Me.OptionsTab.Controls.Add(Me.Panel_Skip)
        Me.OptionsTab.Controls.Add(Me.Label9)
        Me.OptionsTab.Controls.Add(Me.Chk_KeepContent)
        Me.OptionsTab.Controls.Add(Me.DisableSilentInstallCheckbox)
        Me.OptionsTab.Controls.Add(Me.EnableBeta_Chk)
        Me.OptionsTab.Controls.Add(Me.LanguageLabel)
        Me.OptionsTab.Controls.Add(Me.LanguageDropDown)
        Me.OptionsTab.Controls.Add(Me.CHK_KillPrograms)
        Me.OptionsTab.Controls.Add(Me.AutoRunWindowsUpdates)
        Me.OptionsTab.Controls.Add(Me.CHK_Restart)
        Me.OptionsTab.Controls.Add(Me.CHK_Shutdown)
        Me.OptionsTab.Controls.Add(Me.DeleteIconsCheckbox)
        Me.OptionsTab.Controls.Add(Me.DisableLogs_CHK)
        Me.OptionsTab.Controls.Add(Me.SkipLabel)
        Me.OptionsTab.Controls.Add(Me.MinimizeToTrayUpdates_CHK)
        Me.OptionsTab.Controls.Add(Me.MinimizeToTray_CHK)
        Me.OptionsTab.Controls.Add(Me.DisableAutoUpdate_CHK)
        Me.OptionsTab.Controls.Add(Me.RestorePoint_CHK)
        Me.OptionsTab.Controls.Add(Me.Reset_OPT)
        Me.OptionsTab.Controls.Add(Me.SaveLog_CHK)
        Me.OptionsTab.Controls.Add(Me.SeperatorLabel)
        Me.OptionsTab.Controls.Add(Me.BTN_CMDLINE)
        Me.OptionsTab.Controls.Add(Me.LogPathPicture)
        Me.OptionsTab.Location = New System.Drawing.Point(4, 28)
        Me.OptionsTab.Name = "OptionsTab"
        Me.OptionsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OptionsTab.Size = New System.Drawing.Size(507, 338)
        Me.OptionsTab.TabIndex = 1
        Me.OptionsTab.Text = "Options"
        '
        'Disableinitialwindowsupdatescan_chk
        '
        Me.Disableinitialwindowsupdatescan_chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Disableinitialwindowsupdatescan_chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disableinitialwindowsupdatescan_chk.Location = New System.Drawing.Point(225, 160)
        Me.Disableinitialwindowsupdatescan_chk.Name = "Disableinitialwindowsupdatescan_chk"
        Me.Disableinitialwindowsupdatescan_chk.Size = New System.Drawing.Size(228, 40)
        Me.Disableinitialwindowsupdatescan_chk.TabIndex = 52
        Me.Disableinitialwindowsupdatescan_chk.Text = "Disable initial Windows update scan"
        Me.Disableinitialwindowsupdatescan_chk.UseVisualStyleBackColor = True
        '
        'DesktopShortcut_Chk
        '
        Me.DesktopShortcut_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DesktopShortcut_Chk.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesktopShortcut_Chk.Location = New System.Drawing.Point(224, 41)
        Me.DesktopShortcut_Chk.Name = "DesktopShortcut_Chk"
        Me.DesktopShortcut_Chk.Size = New System.Drawing.Size(245, 22)
        Me.DesktopShortcut_Chk.TabIndex = 51
        Me.DesktopShortcut_Chk.Text = "Create a desktop shortcut"
        Me.DesktopShortcut_Chk.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(109, 487)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 27)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Import"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BTN_Export
        '
        Me.BTN_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Export.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Export.Location = New System.Drawing.Point(10, 487)
        Me.BTN_Export.Name = "BTN_Export"
    End Sub

End Class
