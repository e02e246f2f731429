Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents ScheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BTB_ScheduleSave As System.Windows.Forms.Button
    Friend WithEvents Uninstaller As System.Windows.Forms.TabPage
    Friend WithEvents LblShowUpdates As System.Windows.Forms.Label
    Friend WithEvents LblExport As System.Windows.Forms.Label
    Friend WithEvents LblDelete As System.Windows.Forms.Label
    Friend WithEvents LblSearch As System.Windows.Forms.Label
    Friend WithEvents LBL_NormalUninstall As System.Windows.Forms.Label
    Friend WithEvents PicUpdates As System.Windows.Forms.PictureBox
    Friend WithEvents PicExport As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicRefresh As System.Windows.Forms.PictureBox
    Friend WithEvents PIC_Search As System.Windows.Forms.PictureBox
    Friend WithEvents Uninstall As System.Windows.Forms.PictureBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents UpdateStatusTab As System.Windows.Forms.TabPage
    Friend WithEvents Loading As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DeleteSchTask As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SoftwareSearch As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents SkipSilverlight_CHK As System.Windows.Forms.CheckBox
    Friend WithEvents SkipItunes_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipQuickTime_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipSKype_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipAdobeShockwave_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipAdobeReader_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipAdobeFlashActiveX_CHK As System.Windows.Forms.CheckBox
    Friend WithEvents SkipAdobeFlashPlugin_CHK As System.Windows.Forms.CheckBox
    Friend WithEvents SkipFirefox_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipJRE_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipJREx64_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipWinAMP_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipUplayer_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipSonyPC_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SkipSandBoxie_Chk As System.Windows.Forms.CheckBox

End Class
