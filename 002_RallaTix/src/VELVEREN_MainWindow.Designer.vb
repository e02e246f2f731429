Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents updater As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtnPerformUpdates As System.Windows.Forms.Button
    Friend WithEvents updateprogressbar As System.Windows.Forms.ProgressBar
    Friend WithEvents progressbartimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents restorepoint As System.ComponentModel.BackgroundWorker
    Friend WithEvents CLOSEBTN As System.Windows.Forms.Button
    Friend WithEvents LOGOICON As System.Windows.Forms.PictureBox
    Friend WithEvents LblOsName As System.Windows.Forms.Label
    Friend WithEvents LblHostname As System.Windows.Forms.Label
    Friend WithEvents LblRallaTixVersion As System.Windows.Forms.Label
    Friend WithEvents BannerPanel As System.Windows.Forms.Panel
    Friend WithEvents Label_Compliance As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CHKBTN As System.Windows.Forms.Button
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents UpdatesNeededIcon As System.Windows.Forms.PictureBox
    Friend WithEvents SysTray As System.Windows.Forms.NotifyIcon
    Friend WithEvents ProgramMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RemoveProgramEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewWindowsUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutoUninstall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents FilterByProgramNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSV_Export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TotalUpdates As System.Windows.Forms.Timer
    Friend WithEvents UpdateBtnImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_Scheduler_Summary As System.Windows.Forms.GroupBox
    Friend WithEvents LblMissedRuns As System.Windows.Forms.Label
    Friend WithEvents LblEnabled As System.Windows.Forms.Label
    Friend WithEvents LblLastRun As System.Windows.Forms.Label
    Friend WithEvents LblNextRun As System.Windows.Forms.Label
    Friend WithEvents Button_Scheduler_Clear As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Scheduler_Visibility As System.Windows.Forms.GroupBox
    Friend WithEvents RB_VisibleMode As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SilentMode As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_Scheduler_Frequency As System.Windows.Forms.GroupBox
    Friend WithEvents RB_1Month As System.Windows.Forms.RadioButton
    Friend WithEvents RB_20Day As System.Windows.Forms.RadioButton

End Class
