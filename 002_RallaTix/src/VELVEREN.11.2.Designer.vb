Partial Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents SelectCommon As System.Windows.Forms.Label
    Protected WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_MSEAntivirus As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SCCM2007Tookit As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Utorrent As System.Windows.Forms.CheckBox
    Protected WithEvents GraphicsLabel As System.Windows.Forms.Label
    Protected WithEvents MiscellaneousLabel As System.Windows.Forms.Label
    Protected WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_YahooMessenger As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_FTPRush As System.Windows.Forms.CheckBox
    Protected WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_AppleiTunes As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_NokiaPC As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_NokiaOVI As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Picasa As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Safari As System.Windows.Forms.CheckBox
    Protected WithEvents MultimediaLabel As System.Windows.Forms.Label
    Protected WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_Orgin As System.Windows.Forms.CheckBox
    Friend WithEvents Common_Label As System.Windows.Forms.Label
    Friend WithEvents Chk_FeedDemon As System.Windows.Forms.CheckBox
    Protected WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CHk_MSSype As System.Windows.Forms.CheckBox
    Protected WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_AppleQuicktime As System.Windows.Forms.CheckBox
    Protected WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_RealPlayer As System.Windows.Forms.CheckBox
    Protected WithEvents Label8 As System.Windows.Forms.Label
    Protected WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Protected WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Chk_Launchy As System.Windows.Forms.CheckBox
    Protected WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Protected WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Chk_OracleJavax64 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_AdobeShockwave As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_HWMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_OracleJavax86 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_AdobeFlashPlayer As System.Windows.Forms.CheckBox
    Protected WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Chk_AdobeFlashPlugin As System.Windows.Forms.CheckBox
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Chk_MSSilverlight As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_FreeDownloadManager As System.Windows.Forms.CheckBox
End Class
