Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents BTN As System.Windows.Forms.Button
    Friend WithEvents Winupdate As System.ComponentModel.BackgroundWorker
    Friend WithEvents operatingsystem As System.Windows.Forms.Label
    Friend WithEvents iplabel As System.Windows.Forms.Label
    Friend WithEvents rallatixlabel As System.Windows.Forms.Label
    Friend WithEvents complience As System.Windows.Forms.Label
    Friend WithEvents updatelbl As System.Windows.Forms.Label
    Friend WithEvents winupdateload As System.ComponentModel.BackgroundWorker
    Friend WithEvents StartupMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteStatupItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToCSVFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents Copyright As Label
    Friend WithEvents VersionBox As GroupBox
    Friend WithEvents VersionLabel As Label
    Friend WithEvents ScheduleTab As TabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents BTN_ScheduleRecommended As Button
    Friend WithEvents BTN_SCHEDULECLEAR As Button
    Friend WithEvents WindowsUpdateBox As GroupBox
    Friend WithEvents RB_WinUpdateNo As RadioButton
    Friend WithEvents RB_WinUpdateYes As RadioButton
    Friend WithEvents ModeGroupBox As GroupBox
End Class
