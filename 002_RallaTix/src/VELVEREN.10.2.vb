' Drives the main window: bulk checking of the optional-program boxes, a name search over
' installed programs, tray hiding, restore-point creation, and starting or cancelling the two
' background workers, updater and Winupdate. Both workers hand their progress text to WriteTextOut
' through their ProgressChanged events. While a worker runs, progressbartimer cycles
' updateprogressbar in steps of 5 whatever the real progress. Most start handlers first check
' IsBusy on one or both workers, since RunWorkerAsync on a busy BackgroundWorker throws. The
' CHKBTN handler resets the check box colours, runs check(False) and appends a colour legend to
' RTB; the check-all buttons later read those colours.
Imports System.IO
Imports System.Environment
Imports System.Net

Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mid takes the first three characters of the system folder, which is the drive root, so
    ''' "C:\Windows\system32" gives "C:\RallaTixUpdates".
    ''' </summary>
    Dim path As String = Mid(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "RallaTixUpdates"
    ''' <summary>
    ''' Fixed all-users desktop folders, one for the Users layout and one for the older Documents
    ''' and Settings layout. Each keeps its trailing backslash, so a file name can be appended
    ''' directly.
    ''' </summary>
    Dim SevenDesktop As String = "C:\Users\Public\Desktop\"
    Dim XPDesktop As String = "C:\Documents and Settings\All Users\Desktop\"
    ''' <summary>
    ''' SystemRoot is typically "C:\Windows", which gives "C:\Windows\system32\" with the trailing
    ''' backslash that ToolsStart relies on. The backslashes become the system's separator (no
    ''' change on Windows), so the programs started from it are found on other systems too.
    ''' </summary>
    Dim winRoot = (Environment.GetEnvironmentVariable("SystemRoot") & "\system32\").Replace("\"c, IO.Path.DirectorySeparatorChar)

    Public Sub New()
        ' resMan is assigned before InitializeComponent, so it is already set while the
        ' designer-generated setup runs.
        resMan = My.Resources.ResourceManager
        InitializeComponent()
    End Sub

#Region "Select Phone/Security"

    'Selects all optional programs for phone
    Private Sub SelectPhone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectPhone.Click
        ' The button's own caption holds the toggle state: "Check All" means this click checks
        ' boxes, any other caption means it unchecks them, and each branch flips the caption for
        ' the next click.
        If SelectPhone.Text = "Check All" Then
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    ' Only unchecked boxes tagged "Phone" whose ForeColor is Black are checked;
                    ' boxes in any other colour are left as they are. Tag is an Object, so it is
                    ' compared with the string late-bound, and all three tests are evaluated
                    ' because And does not short-circuit.
                    If (DirectCast(P, CheckBox).Checked = False) And (DirectCast(P, CheckBox).Tag = "Phone") And (DirectCast(P, CheckBox).ForeColor = Color.Black) Then
                        DirectCast(P, CheckBox).Checked = True
                    End If
                End If
            Next
            SelectPhone.Text = "Un-Check All"
        Else
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    ' Unchecking ignores colour, so every checked Phone box is cleared, including
                    ' boxes the checking branch would have skipped.
                    If (DirectCast(P, CheckBox).Checked = True) And (DirectCast(P, CheckBox).Tag = "Phone") Then
                        DirectCast(P, CheckBox).Checked = False
                    End If
                End If
            Next
            SelectPhone.Text = "Check All"
        End If
    End Sub

    'Selects all optional programs for Security
    Private Sub SelectSecurity_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectSecurity.Click
        ' Same toggle as SelectPhone_Click for boxes tagged "Security". Each button keeps its own
        ' caption, so the two groups toggle independently of each other.
        If SelectSecurity.Text = "Check All" Then
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    If (DirectCast(P, CheckBox).Checked = False) And (DirectCast(P, CheckBox).Tag = "Security") And (DirectCast(P, CheckBox).ForeColor = Color.Black) Then
                        DirectCast(P, CheckBox).Checked = True
                    End If
                End If
            Next
            SelectSecurity.Text = "Un-Check All"
        Else
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    ' As with Phone, unchecking clears every checked Security box whatever its
                    ' colour.
                    If (DirectCast(P, CheckBox).Checked = True) And (DirectCast(P, CheckBox).Tag = "Security") Then
                        DirectCast(P, CheckBox).Checked = False
                    End If
                End If
            Next
            SelectSecurity.Text = "Check All"
        End If
    End Sub

#End Region

    'Lists the installed programs whose name contains the search text
    Private Sub FilterByProgramNameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FilterByProgramNameToolStripMenuItem.Click, LblSearch.Click, PIC_Search.Click, Button_Uninstaller_Search.Click, Label_Uninstaller_Search.Click, PctBxSearch.Click
        ' The search box holds the text; when it is empty the InputBox asks for it. Upper-casing
        ' is applied once here for all three listings.
        Dim SearchText As String = TxtBxSearchCriteria.Text.ToUpper()
        ' InputBox returns an empty string when cancelled, so a cancel falls through to the length
        ' check and ends with the warning.
        If SearchText = "" Then SearchText = InputBox(Translate("Msg_ProgramNameContains"), "Search Programs", "", -1, -1).ToUpper()
        ' At least three characters are required; "AB" shows the warning and leaves the current
        ' list untouched, because the Exit comes before the Clear.
        If SearchText.Length < 3 Then
            MsgBox(Translate("Msg_PleaseTypeAtLeast3Char"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' From another view, the uninstaller view is shown first, so the result is seen there.
        If Not Panel_Main_Uninstaller.Visible Then PictureBox18_MouseEnter(sender, e)
        ' The list is cleared once here, and each ListPrograms call below appends to it, so the
        ' final list is the union of all three calls.
        ListView_Uninstall.Items.Clear()
        ListPrograms("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", False, False, SearchText)
        ' The Wow6432Node key is read only when is64bit equals 1, because 32-bit programs on a
        ' 64-bit system register their uninstall entries under that separate key.
        If is64bit = 1 Then
            ListPrograms("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\", False, False, SearchText)
        End If
        ' The same key as the first call is read again, but with both flags set to True instead of
        ' False.
        ListPrograms("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", True, True, SearchText)
        ' The message depends on the combined count after all calls, so a match in any one listing
        ' suppresses it; for "ZZZ" with no matches it reads the translated text followed by "
        ' ZZZ".
        If ListView_Uninstall.Items.Count = 0 Then MsgBox(String.Format("{0} {1}", Translate("Msg_NoAppContains"), SearchText), MsgBoxStyle.Information)
    End Sub

    ' PictureBox1 opens the website view of this version (PictureBox1_Click_1 in VELVEREN.11.vb).
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("https://social.example/softwareupdater")
    End Sub

    Private Sub DownoadLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.microsoft.com/download/en/details.aspx?id=22")
    End Sub

    ''' <summary>
    ''' Toggle driven by SelectCommon's caption. Selecting ignores Tag and checks every unchecked
    ''' box that is not DarkGreen, so red and black boxes of every group are checked; unselecting
    ''' clears every checked box.
    ''' </summary>
    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If SelectCommon.Text = "(Select All)" Then
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    If (DirectCast(P, CheckBox).Checked = False) And Not (DirectCast(P, CheckBox).ForeColor = Color.DarkGreen) Then
                        DirectCast(P, CheckBox).Checked = True
                    End If
                End If
            Next
            SelectCommon.Text = "(Un-Select All)"
        Else
            For Each P As Control In FlowLayoutPanel_AppsMain.Controls
                If TypeOf P Is CheckBox Then
                    If DirectCast(P, CheckBox).Checked = True Then
                        DirectCast(P, CheckBox).Checked = False
                    End If
                End If
            Next
            SelectCommon.Text = "(Select All)"
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opened through the shell in the default browser, like the other link handlers here.
        System.Diagnostics.Process.Start("http://softwareupdater.example/download")
    End Sub

#Region "Modifiers"

    'Checks boolean and flags the program as unchecked
    Private Sub CHk_CCleaner_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Each of these handlers sets its flag to 1 only when the box becomes unchecked and never
        ' sets it back, so re-checking the box leaves the flag at 1.
        If CHk_CCleaner.Checked = False Then
            unchecked_CCleaner = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_GoogleChrome_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Same one-way flag as above; checking the box again has no effect on unchecked_chrome.
        If Chk_GoogleChrome.Checked = False Then
            unchecked_chrome = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub CHk_MSSype_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_MSSkype.Checked = False Then
            unchecked_skype = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_MSSilverlight_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_MSSilverlight.Checked = False Then
            unchecked_silverlight = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_AppleiTunes_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_iTunes.Checked = False Then
            unchecked_itunes = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_AppleQuicktime_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AppleQuicktime.Checked = False Then
            unchecked_quicktime = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_OracleJavax64_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The x64 and x86 variants have separate boxes and separate flags, so unchecking one
        ' leaves the other flag alone.
        If Chk_OracleJavax64.Checked = False Then
            unchecked_javax64 = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_OracleJavax86_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_OracleJavax86.Checked = False Then
            unchecked_javax86 = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_MozillaFirefox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_MozillaFirefox.Checked = False Then
            unchecked_Firefox = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_AdobeShockwave_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AdobeShockwave.Checked = False Then
            unchecked_shockwave = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_AdobeAir_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AdobeAir.Checked = False Then
            unchecked_air = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_FlashPlayer_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AdobeFlashPlayer.Checked = False Then
            unchecked_FlashPlayer = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_FlashPlugin_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AdobeFlashPlugin.Checked = False Then
            unchecked_FlashPlugin = 1
        End If
    End Sub

    'Checks boolean and flags the program as unchecked
    Private Sub Chk_AdobeReader_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Chk_AdobeReader.Checked = False Then
            unchecked_Reader = 1
        End If
    End Sub

#End Region

#Region "Don't Touch"

    'Writes text from download/install class
    Public Sub ThirtyTwoBitUpdater_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles updater.ProgressChanged
        ' The percentage is ignored; only e.UserState is used, so a worker must pass its message
        ' as the second ReportProgress argument. ProgressChanged is raised on the thread that
        ' created the worker, which lets WriteTextOut touch the form.
        WriteTextOut(e.UserState)
    End Sub

    'Writes text from windows update class 
    Public Sub Winupdate_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Winupdate.ProgressChanged
        ' Windows update messages go to the same WriteTextOut, so both workers write into the one
        ' output box.
        WriteTextOut(e.UserState)
    End Sub

    'Resets the textbox
    Public Sub Resettextbox()
        RTB.ResetText()
    End Sub

    'Restores the form from the system tray
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SysTray.DoubleClick, SysTrayMenuOpen.Click
        ' Show alone would leave a minimized form minimized, so WindowState is set back to Normal.
        ' The tray icon is then hidden because it is only needed while the window is hidden.
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        SysTray.Visible = False
    End Sub

    'Closes the form
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub

    'Checks if program is minimized then minimizes program to system tray
    Private Sub VulnerabilityPatcher_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        ' Every resize, including maximizing and restoring, calls SysTraySub, which acts only when
        ' the window is minimized and the tray option is checked.
        SysTraySub()
    End Sub

    'minimizes to system tray when program is being checked/downloaded
    Public Sub SysTraySub()
        ' The balloon stays up for 5000 milliseconds. Its text is whatever BalloonTipText
        ' currently holds, which is the update message once SysTraySubUpdate has run.
        If Chk_Options_MinimizeToTrayWhenMinimized.Checked = True Then
            If Me.WindowState = FormWindowState.Minimized Then
                SysTray.Icon = Me.Icon
                Hide()
                SysTray.Visible = True
                SysTray.ShowBalloonTip(5000)
            End If
        End If
    End Sub

    'minimizes to system tray when program is being checked/downloaded
    Public Sub SysTraySubUpdate()
        ' Unlike SysTraySub this does not look at WindowState, so a normal window is hidden as
        ' well. The balloon text is replaced before it is shown.
        If Chk_Options_MinimizeWhenPerformingUpdates.Checked = True Then
            SysTray.Icon = Me.Icon
            SysTray.BalloonTipText = "RallaTix is now performing any needed updates"
            Hide()
            SysTray.Visible = True
            SysTray.ShowBalloonTip(5000)
        End If
    End Sub

    'Exits program
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        End
    End Sub

    'Navigates to the TechNet article
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://technet.microsoft.com/en-us/library/bb680980.aspx")
    End Sub

#End Region

#Region "Create Restore Point"

    'Vista and up
    Private Sub restorepoint_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles restorepoint.DoWork

        ' RestorePointCreate selects the silent path: when True the point is created without
        ' asking and the result is not shown, otherwise the user is asked first and told the
        ' outcome.
        If RestorePointCreate = True Then
            ' GetObject binds to the SystemRestore class in the root\default WMI namespace of the
            ' local machine. CreateRestorePoint takes a description and two numeric arguments,
            ' here 0 and 100, and returns 0 on success.
            Dim srs As Object = GetObject("winmgmts:\\.\root\default:Systemrestore")
            If Not srs Is Nothing Then
                If srs.CreateRestorePoint("RallaTix Restore Point", 0, 100) = 0 Then
                End If
            End If
        Else

            ' MsgBox returns a MsgBoxResult, which is kept here as an Integer and compared against
            ' the enum members below. Choosing No does nothing.
            Dim PCResp As Integer = MsgBox("Are you sure you want to create a restore point? You will get a messagebox when complete.", MsgBoxStyle.YesNo, "Create Restore Point")
            Select Case PCResp
                Case MsgBoxResult.Yes
                    Dim srs As Object = GetObject("winmgmts:\\.\root\default:Systemrestore")
                    If Not srs Is Nothing Then
                        If srs.CreateRestorePoint("RallaTix Restore Point", 0, 100) = 0 Then
                            MsgBox("Restore Point created successfully")
                        Else
                            MsgBox("Could not create restore point!")
                        End If
                    End If
                Case MsgBoxResult.No
            End Select
        End If

        ' The flag is set only after the work is done, so the option takes effect from the next
        ' run: the first run with the option checked still asks, and later runs are silent.
        ' Nothing here sets it back to False.
        If Chk_Options_CreateRestorePoint.Checked = True Then
            RestorePointCreate = True
        End If
    End Sub

#End Region

    Private Sub PictureBox12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        ' Command returns the raw command-line arguments. Only the spellings "/auto" and "/AUTO"
        ' match, so "/Auto" is not treated as the switch.
        If Microsoft.VisualBasic.Command.ToString().Contains("/auto") Or Microsoft.VisualBasic.Command.ToString().Contains("/AUTO") Then
            MsgBox("This option is not available when using the /auto switch.", MsgBoxStyle.Information, "RallaTix")
        Else
            ' If either worker is busy, the start is blocked, since both workers write into RTB
            ' and RunWorkerAsync on a busy worker throws.
            If updater.IsBusy = True Or Winupdate.IsBusy = True Then
                MessageBox.Show("Please wait until current update is complete...")
            Else
                CLOSEBTN.Show()
                CHKBTN.Hide()
                ' The timer is started before Interval is set, and the new 500 ms value still
                ' applies. At 5 per tick the bar takes 20 ticks, ten seconds, to go from 0 to 100.
                progressbartimer.Start()
                progressbartimer.Interval = 500
                RTB.ResetText()
                updateprogressbar.Show()
                Winupdate.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same start sequence as PictureBox12_Click_1 without the switch test or the IsBusy checks.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 

        progressbartimer.Start()
        progressbartimer.Interval = 500

        RTB.ResetText()
        updateprogressbar.Show()
        Winupdate.RunWorkerAsync()
    End Sub

    'Starts the download/install class
    Public Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPerformUpdates.Click

        ' With HideSelection False, RTB keeps its selection visible while the form lacks focus, so
        ' the view can follow appended text. The re-check handler sets it back to True.
        RTB.HideSelection = False

        PictureBox17_MouseEnter(Label_Apps, EventArgs.Empty)

        ' Tray hiding happens before the worker starts, so with that option checked the window
        ' disappears at once.
        SysTraySubUpdate()
        ' Hiding the button keeps a second run from being started while updater is busy. The navigation
        ' handlers show it again only when both workers are idle.
        BtnPerformUpdates.Hide()
        CHKBTN.Hide()
        CLOSEBTN.Show()

        RTB.ResetText()

        progressbartimer.Start()
        progressbartimer.Interval = 500

        updateprogressbar.Show()

        ' RunWorkerAsync returns immediately, and this handler ends. Messages then arrive through
        ' ThirtyTwoBitUpdater_ProgressChanged, and CLOSEBTN, shown above, is the way to cancel.
        updater.RunWorkerAsync()

    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_CMDLINE.Click, Button_Options_Switches.Click
        MsgBox("RallaTix Options:" & Environment.NewLine & Environment.NewLine & "The /auto switch - Will automatically run common updates and allow the user to see the program running." & Environment.NewLine & Environment.NewLine & "The /s switch - This switch will run RallaTix hidden in the background and apply needed common updates." & Environment.NewLine & Environment.NewLine & "The /update switch - This switch will run Windows updates automatically. This can be used with the /auto or /s switch.", MsgBoxStyle.Information, "Command-Line Options")
    End Sub

#Region "Folder Paths"

    Private Sub PictureBox82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogPathPicture.Click
        ' LogSavePath takes the selected path whatever the dialog result; only the check box text
        ' and its checked state depend on the folder existing.
        FolderBrowser.ShowDialog()
        LogSavePath = FolderBrowser.SelectedPath
        If My.Computer.FileSystem.DirectoryExists(FolderBrowser.SelectedPath) Then
            SaveLog_CHK.Text = FolderBrowser.SelectedPath
            SaveLog_CHK.Checked = True
        Else
            MsgBox("Path Not Found.", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

#End Region

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        MsgBox("Not Applicable: No software for the scanned program was found on your system no action will be taken for this software during the udpate process." & Environment.NewLine & Environment.NewLine & "You can right click the software label and click install/re-install to install anyway", MsgBoxStyle.Information, "Not Applicable")
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        MsgBox("Not Patched: A outdated version the software was found. Not patched software will automatically be patched in the update process." & Environment.NewLine & Environment.NewLine & "You can right click the software label and click skip to not apply the udpate (Not Recommended)", MsgBoxStyle.Information, "Not Patched")
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        MsgBox("Already Patched: The recommended version was found no action will be taken for this software during the udpate process.", MsgBoxStyle.Information, "Already Patched")
    End Sub

    ''' <summary>
    ''' winRoot already ends with a separator, so File is a bare name: "notepad.exe" gives
    ''' "C:\Windows\system32\notepad.exe" when SystemRoot is "C:\Windows". A missing file only shows
    ''' a message.
    ''' </summary>
    Public Sub ToolsStart(ByVal File As String)
        'Opens the tool from the system32 folder
        If IO.File.Exists(winRoot & File) = True Then
            Process.Start(winRoot & File)
        Else
            MessageBox.Show("Didn't find application in default location.")
        End If
    End Sub

#Region "Menu Navigation"

    'Brings you back to the main screen aka advanced screen!
    Private Sub PictureBox16_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Microsoft.VisualBasic.Command.ToString().Contains("/auto") Or Microsoft.VisualBasic.Command.ToString().Contains("/AUTO") Then
            MsgBox("This option is not available when using the /auto switch.", MsgBoxStyle.Information, "RallaTix")
        Else
            ' Both workers must be idle before BTN is shown again, so the button cannot reappear
            ' in the middle of a run.
            If updater.IsBusy = False And Winupdate.IsBusy = False Then
                BTN.Show()
            End If
            ' Index 1 is the second tab page; the other navigation handlers below select index 0.
            TabControl1.SelectedIndex = 1
        End If
    End Sub

    'Checks windows updates
    Private Sub WinUpdateButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Refuses to start while either worker runs; otherwise it uses the same start sequence as
        ' the other Windows update entry points.
        If updater.IsBusy = True Or Winupdate.IsBusy = True Then
            MessageBox.Show("Please wait until update is complete to run windows updater")
        Else
            CLOSEBTN.Show()
            progressbartimer.Start()
            progressbartimer.Interval = 500
            RTB.ResetText()
            updateprogressbar.Show()
            Winupdate.RunWorkerAsync()
        End If

    End Sub

#End Region

    'Shows the logs in notepad 
    Private Sub ViewLogsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The log is looked for in the root of C:, named after the host: host "PC01" gives
        ' "c:\PC01.log". Process.Start opens it with whatever program is associated with .log
        ' files.
        Dim LogPath As String = Dns.GetHostName & ".log"
        If IO.File.Exists("c:\" & LogPath) = True Then
            Process.Start("c:\" & LogPath)
        Else
            MessageBox.Show("No RallaTix logs were found this may be because RallaTix hasn't been run on this system or the log was deleted.")
        End If

    End Sub


    Private Sub GoogleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.google.com")
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("Optionial software can be included in the download and install phase of the check. These updates aren't required, but they can be added by checking the checkbox")
    End Sub

    Private Sub Critical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("Critical updates are highly recommended but can be skipped in the tools menu tab. These updates fix security vulnerabilities, other bugs, and improve performance of the product.")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("The current programs that RallaTix can update/install.")
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("This textbox will dislay the progress of the updates being downloaded, installed, and skipped.")
    End Sub

    Private Sub CheckWindowsUpdatesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same start sequence as Label9_Click, again without any IsBusy check.
        progressbartimer.Start()
        progressbartimer.Interval = 500
        RTB.ResetText()
        updateprogressbar.Show()
        Winupdate.RunWorkerAsync()
    End Sub

    Private Sub Label9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) 

        progressbartimer.Start()
        progressbartimer.Interval = 500

        RTB.ResetText()
        updateprogressbar.Show()
        Winupdate.RunWorkerAsync()

    End Sub

    Private Sub progressbartimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles progressbartimer.Tick

        ' Testing for 100 before adding keeps Value within the bar's 0 to 100 range: from 95 it
        ' becomes 100, and the next tick resets it to 0 and then sets 5, so 0 is never shown after
        ' the first cycle.
        If updateprogressbar.Value = 100 Then
            updateprogressbar.Value = 0
        End If
        updateprogressbar.Value = updateprogressbar.Value + 5

    End Sub

    Private Sub ShockwaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.adobe.com/products/shockwaveplayer/licensing/")
    End Sub

    Private Sub ShockwavePlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("Over 450 million Internet-enabled desktops have installed Adobe Shockwave Player. These people now have access to some of the best the Web has to offer - including dazzling 3D games and entertainment, interactive product demonstrations, and online learning applications. Shockwave Player displays Web content that has been created by Adobe Director.")
    End Sub

    Private Sub PictureBox9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        System.Diagnostics.Process.Start("http://social.example/pages/softwareupdater")
    End Sub

    Private Sub PictureBox8_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        System.Diagnostics.Process.Start("http://softwareupdater.example/")
    End Sub

    Private Sub PictureBox10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same as PictureBox11_Click_1 but without the /auto test, so it also works under that
        ' switch.
        If updater.IsBusy = False And Winupdate.IsBusy = False Then
            BTN.Show()
        End If
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only Winupdate blocks the panel from being shown; BTN additionally needs updater to be
        ' idle.
        If Winupdate.IsBusy = True Then
            MsgBox("Please wait until the Windows Update check is complete before checking Windows Updates.", MsgBoxStyle.Information, "Please Wait")
        Else
            If updater.IsBusy = False Then
                BTN.Show()
            End If
            FlowLayoutPanel_AppsMain.Show()
        End If
    End Sub

    Private Sub PictureBox11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Microsoft.VisualBasic.Command.ToString().Contains("/auto") Or Microsoft.VisualBasic.Command.ToString().Contains("/AUTO") Then
            MsgBox("This option is not available when using the /auto switch.", MsgBoxStyle.Information, "RallaTix")
        Else
            If updater.IsBusy = False And Winupdate.IsBusy = False Then
                BTN.Show()
            End If
            TabControl1.SelectedIndex = 0
        End If
    End Sub


    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatelbl.Click, UpdateIcon.Click
        ' CLOSEBTN is disabled before any test, so it ends up disabled on every path, including
        ' the /auto and busy branches that start nothing.
        CLOSEBTN.Enabled = False
        If Microsoft.VisualBasic.Command.ToString().Contains("/auto") Or Microsoft.VisualBasic.Command.ToString().Contains("/AUTO") Then
            MsgBox("This option is not available when using the /auto switch.", MsgBoxStyle.Information, "RallaTix")
        Else
            If updater.IsBusy = True Or Winupdate.IsBusy = True Then
                MsgBox("Please wait until the updates are complete before checking Windows Updates.", MsgBoxStyle.Information, "Please Wait")
            Else
                TabControl1.SelectedIndex = 0
                CLOSEBTN.Show()
                progressbartimer.Start()
                progressbartimer.Interval = 500
                ' Both IsBusy tests below repeat the check above, which already guaranteed
                ' Winupdate is idle on this branch.
                If Winupdate.IsBusy = False Then
                    RTB.ResetText()
                End If

                updateprogressbar.Show()
                If Winupdate.IsBusy = False Then
                    Winupdate.RunWorkerAsync()
                End If

            End If
        End If
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        ' Blocks while either worker runs; otherwise it uses the same start sequence as
        ' WinUpdateButton_Click.
        If updater.IsBusy = True Or Winupdate.IsBusy = True Then
            MessageBox.Show("Please wait until current update is complete...")
        Else
            progressbartimer.Start()
            progressbartimer.Interval = 500
            RTB.ResetText()
            updateprogressbar.Show()
            Winupdate.RunWorkerAsync()
        End If
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        System.Diagnostics.Process.Start("http://softwareupdater.example/feeds.html")
    End Sub

    Private Sub TstToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TstToolStripMenuItem.Click
        ' Copies the whole output text; the handler below copies only the current selection.
        Clipboard.SetDataObject(RTB.Text)
    End Sub

    Private Sub CopySelectedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopySelectedTextToolStripMenuItem.Click
        Clipboard.SetDataObject(RTB.SelectedText)
    End Sub

    Private Sub LOGOICON_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGOICON.MouseHover
        ' The tooltip is set on each hover rather than once, so the same text is simply reassigned
        ' each time.
        ToolTip.SetToolTip(LOGOICON, "Navigate to softwareupdater.example in your default browser.")
    End Sub

    Private Sub agreementicon_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RTB.LinkClicked
        ' e.LinkText is the text RTB detected as a link, and the shell opens it with its default
        ' handler, so links written into the log by the workers open directly.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub closebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLOSEBTN.Click
        ' CancelAsync only sets CancellationPending, and the worker stops when its own loop checks
        ' that flag. Until then the button stays disabled and relabelled. The notice goes through
        ' ReportProgress, with "100" converted to an Integer, so it reaches WriteTextOut like the
        ' worker's own messages.
        updater.CancelAsync()
        CLOSEBTN.Enabled = False
        updater.ReportProgress("100", "Cancelling update process please wait...")
        CLOSEBTN.Text = "Cancellation pending..."
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://softwareupdater.example/forum/index.php")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' The report is the computer name plus ".rtf" in the root of C:, a different file from the
        ' .log one opened by ViewLogsToolStripMenuItem_Click.
        If IO.File.Exists("C:\" & My.Computer.Name & ".rtf") = True Then
            Process.Start("C:\" & My.Computer.Name & ".rtf")
        Else
            MessageBox.Show("No RallaTix logs were found this may be because RallaTix hasn't been run on this system or the log was deleted.")
        End If
    End Sub

    Private Sub AdvancedForum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://softwareupdater.example/forum/index.php")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHKBTN.Click
        ' These counters and ChromeOutput are reset before the busy test, so they are cleared even
        ' when the re-check is refused.
        AppsHKCU = 0
        AppsHKLM = 0
        ChromeOutput = False
        If updater.IsBusy = True Then
            MsgBox("Please wait until updates are complete to Re-Check", MsgBoxStyle.Information, "Please Wait")
        Else
            ' Only direct children of Panel_MainApps that are CheckBox controls are reset to
            ' Black; check boxes nested inside inner containers are not reached by this loop.
            For Each P As Control In Panel_MainApps.Controls
                If TypeOf P Is CheckBox Then
                    DirectCast(P, CheckBox).ForeColor = Color.Black
                End If

            Next


            ' RTB is cleared before check(False) runs, so the emptiness test below sees only the
            ' text that check wrote.
            RTB.ResetText()
            RTB.HideSelection = True

            check(False)
            SetAppGroupForeColor()
            If Not Chk_Options_DisableAutoCollapsingOfGroups.Checked Then AutoCollapseGroups()

            ' In VB a String compared with Nothing equals the empty string, so this is true when
            ' check wrote no text at all.
            If RTB.Text = Nothing Then
                RTB.SelectionColor = Color.DarkGreen
                RTB.AppendText(Environment.NewLine & Environment.NewLine & "RallaTix didn't detect any software.")
            End If

            ' Each SelectionColor applies to the text appended right after it, so colour and line
            ' are set in pairs; the legend always follows, even after the no-software message.
            RTB.SelectionColor = Color.DarkGreen
            RTB.AppendText(Environment.NewLine & Environment.NewLine & "Green = Updated Application Installed" & Environment.NewLine)
            RTB.SelectionColor = Color.Red
            RTB.AppendText("Red = Outdated Application Installed" & Environment.NewLine)
            RTB.SelectionColor = Color.Black
            RTB.AppendText("Black = Application Not Installed")
        End If
    End Sub

End Class
