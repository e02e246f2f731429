Imports System.Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level declares a Private field, which is Nothing until assigned.
    ''' ResourceManager.GetString returns Nothing, rather than throwing, for a key missing from the
    ''' resource sets it searches. Text taken from it needs a fallback before it is shown in a
    ''' control.
    ''' </summary>
    Dim resMan As System.Resources.ResourceManager
    ''' <summary>
    ''' Public and without WithEvents, so no Handles clause can target it. Progress and completion
    ''' handlers must be attached with AddHandler and removed if the instance is replaced. A
    ''' WebClient runs one request at a time: starting a second download or upload on the same
    ''' instance while one is active throws NotSupportedException. Async events are raised on the
    ''' synchronization context captured when the call starts, which is the UI thread when the call
    ''' starts from the form. It is a Component and holds its resources until disposed.
    ''' </summary>
    Public globaldownload As WebClient
    ''' <summary>
    ''' String fields start as Nothing, not an empty string. The same applies to the two desktop
    ''' fields below. Use String.IsNullOrEmpty rather than a length check until they are set.
    ''' </summary>
    Private TempFolder As String
    ''' <summary>
    ''' The apps enrolled for one update run (EnrollAppForInstallation); updater_DoWork clears it
    ''' before each run.
    ''' </summary>
    Private _installationInfoCollection As New List(Of InstallationInfo)
    Private _LocalMachineInfo As CurrentMachineInfo

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chk_AutoRunOrganizer As CheckBox
    Friend WithEvents Chk_RegOrganizer As CheckBox
    Friend WithEvents Chk_RegistryLife As CheckBox
    Friend WithEvents Chk_SoftOrganizer As CheckBox
    Friend WithEvents Chk_HashTab As CheckBox
    Friend WithEvents Chk_PicPick As CheckBox
    Friend WithEvents Chk_StereoscopicPlayer As CheckBox
    Friend WithEvents Chk_SyncBackFree As CheckBox
    Friend WithEvents Chk_MediaMonkey As CheckBox
    Friend WithEvents Chk_AvastAntivirus As CheckBox
    Friend WithEvents Chk_Frhed As CheckBox
    Friend WithEvents Chk_WhatsApp As CheckBox
    Friend WithEvents Chk_AVG As CheckBox
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Chk_SubtitleEdit As CheckBox
    Friend WithEvents Chk_Dropbox As CheckBox
    Friend WithEvents Chk_WinMerge As CheckBox
    Friend WithEvents Chk_Greenshot As CheckBox
    Friend WithEvents Chk_Codeblocks As CheckBox
    Friend WithEvents Chk_Telegram As CheckBox
    Friend WithEvents Chk_CopyHandler As CheckBox
    Friend WithEvents Chk_FreemakeVideoConverter As CheckBox
    Friend WithEvents Chk_CMake As CheckBox
    Friend WithEvents Chk_Git As CheckBox
    Friend WithEvents Chk_MultiCommander As CheckBox
    ''' <summary>
    ''' Same BackgroundWorker rules as updater.
    ''' </summary>
    Friend WithEvents startupworker As ComponentModel.BackgroundWorker
    Friend WithEvents GroupBox_Scheduler_Enabled As GroupBox
    ''' <summary>
    ''' Both buttons of a pair can be unchecked at the same time, so reading one button's Checked
    ''' does not tell the state of the other. The AM/PM, logged-in and run-ASAP pairs below follow
    ''' the same rule.
    ''' </summary>
    Friend WithEvents RB_TaskFalse As RadioButton
    Friend WithEvents RB_TaskTrue As RadioButton
    Friend WithEvents GroupBox_Scheduler_AMPM As GroupBox
    Friend WithEvents RB_AM As RadioButton
    Friend WithEvents RB_PM As RadioButton
    Friend WithEvents GroupBox_Scheduler_LoggedIn As GroupBox
    Friend WithEvents RB_USER As RadioButton
    Friend WithEvents RB_SYSTEM As RadioButton
    Friend WithEvents GroupBox_Scheduler_RunASAP As GroupBox
    Friend WithEvents RB_ASAPFALSE As RadioButton
    Friend WithEvents RB_ASAPTRUE As RadioButton
    Friend WithEvents Chk_AdvancedSystemCare As CheckBox
    Friend WithEvents Chk_FastStoneImageViewer As CheckBox
    Friend WithEvents Chk_GlassWire As CheckBox
    Friend WithEvents Chk_LogitechSetPoint As CheckBox
    Friend WithEvents Chk_Unlocker As CheckBox
    Friend WithEvents Chk_MusicBee As CheckBox
    Friend WithEvents Chk_AmazonMusic As CheckBox
    Friend WithEvents Chk_Brackets As CheckBox
    Friend WithEvents Chk_Fiddler As CheckBox
    Friend WithEvents Chk_ExactAudioCopy As CheckBox
    Friend WithEvents Chk_mRemoteNG As CheckBox
    Friend WithEvents Chk_UltraDefrag As CheckBox
    Friend WithEvents Chk_PrivacyEraser As CheckBox
    Friend WithEvents Chk_XnViewMP As CheckBox
    Friend WithEvents Chk_XnView As CheckBox
    Friend WithEvents Chk_RStudio As CheckBox
    Friend WithEvents Chk_MozillaFirefoxESR As CheckBox
    Friend WithEvents Chk_HandBrake As CheckBox
    Friend WithEvents Chk_AdvancedIPScanner As CheckBox
    Friend WithEvents Chk_AngryIPScanner As CheckBox
    Friend WithEvents Chk_NVDAScreenReader As CheckBox
    Friend WithEvents Chk_OpenVPN As CheckBox
    Friend WithEvents Chk_PrivaZer As CheckBox
    Friend WithEvents Chk_TreeSizeFree As CheckBox
    Friend WithEvents Chk_HostsMan As CheckBox
    Friend WithEvents Chk_LibreCAD As CheckBox
    Friend WithEvents Chk_eMClient As CheckBox
    Friend WithEvents Chk_Gpg4win As CheckBox
    Friend WithEvents Chk_Mumble As CheckBox
    Friend WithEvents Chk_XMediaRecode As CheckBox
    Friend WithEvents Chk_PNotes As CheckBox
    Friend WithEvents Chk_PDFSamBasic As CheckBox
    Friend WithEvents Chk_SumatraPDF_ICO As PictureBox
    Friend WithEvents Chk_SumatraPDF As CheckBox
    Friend WithEvents Chk_PDFSamBasic_ICO As PictureBox
    Friend WithEvents Chk_WPSOffice_ICO As PictureBox
    Friend WithEvents Chk_Calibre_ICO As PictureBox
    Friend WithEvents Chk_WPSOffice As CheckBox
    Friend WithEvents Chk_PDFedit As CheckBox
    Friend WithEvents Chk_Calibre As CheckBox
    Friend WithEvents Chk_PDFedit_ICO As PictureBox
    Friend WithEvents Chk_OpenOffice As CheckBox
    Friend WithEvents Chk_OpenOffice_ICO As PictureBox
    Friend WithEvents Chk_Evernote_ICO As PictureBox
    Friend WithEvents Chk_Evernote As CheckBox
    Friend WithEvents Chk_LibreOffice As CheckBox
    Friend WithEvents Chk_LibreOffice_ICO As PictureBox
    Friend WithEvents Chk_FoxitReader_ICO As PictureBox
    Friend WithEvents Chk_FoxitReader As CheckBox
    Friend WithEvents Button_SaveSuggestedSchedule As Button
    Friend WithEvents AppMenuStip As ContextMenuStrip
    Friend WithEvents ToolStrip_DisableScanningPerApp As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator__UnderDisableSilentInstall As ToolStripSeparator
    Friend WithEvents ToolStrip_UninstallApp As ToolStripMenuItem
    Friend WithEvents ToolStrip_OpenAppWebsite As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_UnderDisableScan As ToolStripSeparator
    Friend WithEvents ToolStrip_DisableSilentInstallPerApp As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator__UnderResetPortablApp As ToolStripSeparator
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents ToolStripmenu_AddToAutoCheckBase As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator__UnderAddToINI As ToolStripSeparator
    Friend WithEvents Panel_Main As Panel
    Friend WithEvents Panel_Main_About As Panel
    Friend WithEvents PictureBox_Youtube As PictureBox
    Friend WithEvents PictureBox_Twitter As PictureBox
    Friend WithEvents PictureBox_Facebook As PictureBox
    Friend WithEvents GroupBox_Version As GroupBox
    Friend WithEvents Label_ReleaseNotes As Label
    Friend WithEvents PictureBox_VersionInfo As PictureBox
    Friend WithEvents Label_VersionInfo As Label
    Friend WithEvents GroupBox_LogFile As GroupBox
    Friend WithEvents Label_LogFile As Label
    Friend WithEvents PictureBox_LogFile As PictureBox
    Friend WithEvents GroupBox_TechSupport As GroupBox
    Friend WithEvents PictureBox_TechSupport As PictureBox
    Friend WithEvents Label_TechSupport As Label
    Friend WithEvents GroupBox_Contributors As GroupBox
    Friend WithEvents Label_Contributers As Label
    Friend WithEvents GroupBox_CopyRight As GroupBox
    Friend WithEvents Label_Copyright As Label
    Friend WithEvents Panel_Main_Website As Panel
    ''' <summary>
    ''' The WebBrowser control hosts the Internet Explorer engine in-process. Unless the
    ''' browser-emulation registry setting names this executable, it renders pages in IE7 standards
    ''' mode. Navigation is asynchronous, and Document may still be loading until DocumentCompleted
    ''' fires.
    ''' </summary>
    Friend WithEvents WebBrowser_RallaTix As WebBrowser
    Friend WithEvents Panel_Main_Scheduler As Panel
    Friend WithEvents Panel_Main_Uninstaller As Panel
    ''' <summary>
    ''' Subitems show only in Details view, and only for columns that exist. Items added from a
    ''' worker thread must be marshalled to the UI thread.
    ''' </summary>
    Friend WithEvents ListView_Uninstall As ListView
    Friend WithEvents Panel_Main_Options As Panel
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel

    ''' <summary>
    ''' SHChangeNotify tells the shell that something it displays has changed, so Explorer views,
    ''' including the desktop, can redraw. wEventID takes an SHCNE_ event value, and uFlags takes an
    ''' SHCNF_ value that says how dwItem1 and dwItem2 are read. Both items are declared ByVal
    ''' Integer, so this declaration can only pass numbers, never path strings. Events that need no
    ''' items take 0 for both. A Declare is implicitly Shared, and Private keeps the call inside
    ''' VELVEREN. With no Ansi, Unicode or Auto keyword, the declaration uses Ansi, which would only
    ''' matter if a string parameter were added.
    ''' </summary>
    Private Declare Function SHChangeNotify Lib "Shell32.dll" (ByVal wEventID As Integer, ByVal uFlags As Integer, ByVal dwItem1 As Integer, ByVal dwItem2 As Integer) As Integer

    ''' <summary>
    ''' The facts of this machine, read on first use.
    ''' </summary>
    Friend ReadOnly Property LocalMachineInfo As CurrentMachineInfo
        Get
            If _LocalMachineInfo Is Nothing Then _LocalMachineInfo = New CurrentMachineInfo
            Return _LocalMachineInfo
        End Get
    End Property

    Private Sub Log(ByVal text As String)
        ' The log options (folder, file name, no log file) reach the logger here.
        Logger.DisableLogFile = DisableLogs
        Logger.RallaTixLogFolder = RallaTixLogFolder
        Logger.RallaTixLogFile = RallaTixLogFile
        Logger.Write(text)
    End Sub

    ''' <summary>
    ''' Greys out every app whose scanning is disabled (Tag "DisableAppScan"): struck through,
    ''' black and unticked.
    ''' </summary>
    Sub DisableSkippedAppsCheckbox()
        For Each GroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            For Each App As Control In GroupBox.Controls
                If TypeOf App Is CheckBox AndAlso App.Tag = "DisableAppScan" Then
                    App.Font = New Font(App.Font, FontStyle.Strikeout)
                    App.ForeColor = Color.Black
                    DirectCast(App, CheckBox).Checked = False
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Ticks each outdated app that RallaTix.ini lists for automatic install (a line holds the
    ''' check box's name; lines with ";" are comments) and unticks each app whose auto-update is
    ''' disabled (Tag "DisableAutoAppCheck"), or every app when the option disables them all.
    ''' </summary>
    Sub AutoCheckApps()
        Dim appListPath As String = My.Application.Info.DirectoryPath & "\RallaTix.ini"
        Dim lines As New List(Of String)
        If System.IO.File.Exists(appListPath) Then
            For Each line As String In System.IO.File.ReadAllLines(appListPath)
                If Not line.Contains(";") Then lines.Add(line.Trim.ToUpper)
            Next
        End If
        For Each GroupBox As Control In FlowLayoutPanel_AppsMain.Controls
            For Each App As Control In GroupBox.Controls
                If TypeOf App Is CheckBox Then
                    If App.ForeColor = OutdatedColor AndAlso lines.Contains(App.Name.ToUpper) Then DirectCast(App, CheckBox).Checked = True
                    If App.Tag = "DisableAutoAppCheck" Or Chk_Options_DisableAutoUpdatingAllApps.Checked Then DirectCast(App, CheckBox).Checked = False
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Describes the download options, with the download folder now in use.
    ''' </summary>
    Sub SetToolTips()
        ToolTip.SetToolTip(Chk_Options_DownloadPathChange, String.Format("{0} {1}", Translate("ToolTip_ChangeDownloadPath"), DownloadPath))
        ToolTip.SetToolTip(Chk_Options_DownloadOnlyMode, Translate("ToolTip_DownloadOnlyModeDescription"))
        ToolTip.SetToolTip(Chk_Options_ITCacheMode, Translate("ToolTip_ItProCacheModeDescription"))
    End Sub
End Class
